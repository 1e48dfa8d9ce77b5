' Wraps a set of SOAP operations for creating and populating mailings in typed Visual Basic calls,
' on top of the framework's SoapHttpClientProtocol. Each operation comes as a group: a blocking
' function that sends the request and returns the single string reply, an async overload that
' supplies no user state, and an async overload that queues the call and raises a matching
' Completed event when the reply arrives. The blocking and async paths share the same operation
' name string, so the SOAP metadata on the blocking function governs both. Completion callbacks
' are kept in per-operation delegate fields that are created on first use and then reused.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.cfhdocmail
    
    Partial Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Declaring an Event makes Visual Basic create a hidden backing field named after the
        ''' event with an Event suffix; the completion callbacks below test such fields for Nothing
        ''' so that no event arguments are built when nobody is subscribed.
        ''' </summary>
        Public Event GetMailPackZipCompleted As GetMailPackZipCompletedEventHandler
        
        ''' <summary>
        ''' Like every event declared here, handlers run only if they were attached before the reply
        ''' arrives, because the callback reads the subscriber list at completion time.
        ''' </summary>
        Public Event GetMailingListZipCompleted As GetMailingListZipCompletedEventHandler
        
        ''' <summary>
        ''' Raised from a completion callback on the context captured when the async call was
        ''' queued, so a Windows Forms or WPF subscriber gets it on its UI thread.
        ''' </summary>
        Public Event ExtendedCallCompleted As ExtendedCallCompletedEventHandler
        
        ''' <summary>
        ''' The event's delegate type fixes the sender and arguments signature; changing that type
        ''' means changing every RaiseEvent that targets this event.
        ''' </summary>
        Public Event ExtendedCallDefinitionCompleted As ExtendedCallDefinitionCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal with Wrapped parameters means the request body is one element named
        ''' after the operation, with one child element per parameter in declared order, and the
        ''' reply is unwrapped into a results array; the action string here is what goes in the
        ''' SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CreateFileMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateFileMailing(ByVal Username As String, ByVal Password As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal ZipFile() As Byte, ByVal ReturnFormat As String) As String
            ' Invoke finds this method's SOAP metadata by the name passed as its first argument
            ' and serializes the object array by position, so the array must list the parameters
            ' in exactly the order of the signature; swapping two string entries would compile and
            ' still send wrong values. Because of the base64Binary attribute, ZipFile travels as
            ' base64 text, roughly a third larger than the raw bytes.
            Dim results() As Object = Me.Invoke("CreateFileMailing", New Object() {Username, Password, ZipFile, ReturnFormat})
            ' The service reply has a single return element, so results holds one item; a SOAP
            ' fault or transport error throws from Invoke before this line runs, so reaching here
            ' means a reply was parsed.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState leaves the caller unable to tell this call apart from other
        ''' calls in the Completed arguments, and unable to target it with CancelAsync.
        ''' </summary>
        Public Overloads Sub CreateFileMailingAsync(ByVal Username As String, ByVal Password As String, ByVal ZipFile() As Byte, ByVal ReturnFormat As String)
            Me.CreateFileMailingAsync(Username, Password, ZipFile, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the request on the base class and returns at once; the result, any exception and
        ''' the cancel flag come back only through CreateFileMailingCompleted.
        ''' </summary>
        Public Overloads Sub CreateFileMailingAsync(ByVal Username As String, ByVal Password As String, ByVal ZipFile() As Byte, ByVal ReturnFormat As String, ByVal userState As Object)
            ' The delegate is built once and cached in the field, so later calls reuse one
            ' callback instead of allocating a new one per request.
            If (Me.CreateFileMailingOperationCompleted Is Nothing) Then
                Me.CreateFileMailingOperationCompleted = AddressOf Me.OnCreateFileMailingOperationCompleted
            End If
            ' InvokeAsync looks up the operation by name just as Invoke does, so the base64Binary
            ' attribute on the blocking function still applies to ZipFile here even though this
            ' overload does not carry it.
            Me.InvokeAsync("CreateFileMailing", New Object() {Username, Password, ZipFile, ReturnFormat}, Me.CreateFileMailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes a queued CreateFileMailing call, whether it succeeded,
        ''' failed or was cancelled; arg is typed as Object because the callback has the
        ''' SendOrPostCallback shape.
        ''' </summary>
        Private Sub OnCreateFileMailingOperationCompleted(ByVal arg As Object)
            ' Checks the hidden backing field of the CreateFileMailingCompleted event, so with no
            ' subscriber the reply is silently dropped, including any error it carried.
            If (Not (Me.CreateFileMailingCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here, so the cast does
                ' not fail for calls queued by this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' arguments type, which lets a subscriber read the reply as a typed result rather
                ' than an Object array.
                RaiseEvent CreateFileMailingCompleted(Me, New CreateFileMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the other operations; only the action and the operation element name
        ''' differ, so a mismatch between this name and the string in Invoke would send a request
        ''' for another operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CreateMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateMailing(ByVal Username As String, ByVal Password As String, ByVal CustomerApplication As String, ByVal ProductType As String, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal CourierDeliveryToSelf As Boolean, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String) As String
            ' All seventeen arguments are sent on every call: Boolean and Date are value types, so
            ' DespatchDate is serialized even when DespatchASAP is True, and an unset Date goes
            ' out as the minimum DateTime value. Credentials travel in the body of each request,
            ' as no session is kept on the client.
            Dim results() As Object = Me.Invoke("CreateMailing", New Object() {Username, Password, CustomerApplication, ProductType, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, CourierDeliveryToSelf, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat})
            ' The reply string is passed back unchanged; ReturnFormat is only forwarded to the
            ' service, and nothing in this class parses or checks the returned text.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards every argument and a Nothing state to the full async
        ''' overload below.
        ''' </summary>
        Public Overloads Sub CreateMailingAsync(ByVal Username As String, ByVal Password As String, ByVal CustomerApplication As String, ByVal ProductType As String, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal CourierDeliveryToSelf As Boolean, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String)
            Me.CreateMailingAsync(Username, Password, CustomerApplication, ProductType, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, CourierDeliveryToSelf, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Any new parameter added to CreateMailing has to be added here, in the overload above and
        ''' in the object array, in the same position each time.
        ''' </summary>
        Public Overloads Sub CreateMailingAsync(ByVal Username As String, ByVal Password As String, ByVal CustomerApplication As String, ByVal ProductType As String, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal CourierDeliveryToSelf As Boolean, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.CreateMailingOperationCompleted Is Nothing) Then
                Me.CreateMailingOperationCompleted = AddressOf Me.OnCreateMailingOperationCompleted
            End If
            ' The object array repeats the one in the blocking call; the two must stay identical
            ' in order, because they are serialized against the same metadata.
            Me.InvokeAsync("CreateMailing", New Object() {Username, Password, CustomerApplication, ProductType, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, CourierDeliveryToSelf, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat}, Me.CreateMailingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Mirrors the other completion callbacks: it builds typed arguments from the base class
        ''' result and raises CreateMailingCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnCreateMailingOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateMailingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateMailingCompleted(Me, New CreateMailingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Filters attach to an existing mailing identified by MailingGUID, so a mailing must
        ''' already have been created and its identifier obtained before this call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingFilter", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingFilter(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal FilterValue As String, ByVal ReturnFormat As String) As String
            ' The Guid is serialized as its standard hyphenated text form; an empty Guid is still
            ' sent as a value, because Guid is a value type and cannot be left out.
            Dim results() As Object = Me.Invoke("AddMailingFilter", New Object() {Username, Password, MailingGUID, CategoryName, FilterValue, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state; AddMailingFilterCompleted is then raised with UserState
        ''' set to Nothing.
        ''' </summary>
        Public Overloads Sub AddMailingFilterAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal FilterValue As String, ByVal ReturnFormat As String)
            Me.AddMailingFilterAsync(Username, Password, MailingGUID, CategoryName, FilterValue, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the completion delegate on first use, then queues the AddMailingFilter request
        ''' with the same argument order as the blocking call.
        ''' </summary>
        Public Overloads Sub AddMailingFilterAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal FilterValue As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddMailingFilterOperationCompleted Is Nothing) Then
                Me.AddMailingFilterOperationCompleted = AddressOf Me.OnAddMailingFilterOperationCompleted
            End If
            Me.InvokeAsync("AddMailingFilter", New Object() {Username, Password, MailingGUID, CategoryName, FilterValue, ReturnFormat}, Me.AddMailingFilterOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for AddMailingFilter; the reply string sits in invokeArgs.Results at index 0,
        ''' as in the blocking call.
        ''' </summary>
        Private Sub OnAddMailingFilterOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddMailingFilterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddMailingFilterCompleted(Me, New AddMailingFilterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds one recipient to an existing mailing, so a list of addresses means one request per
        ''' address, each with its own round trip.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDeliveryAddress", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDeliveryAddress(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal ReturnFormat As String) As String
            ' Six address lines and the name fields are sent as separate elements; a Nothing
            ' string becomes an omitted element rather than an empty one, so the service can tell
            ' the two apart.
            Dim results() As Object = Me.Invoke("AddDeliveryAddress", New Object() {Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload for AddDeliveryAddressAsync; it is the same as calling the full overload
        ''' with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub AddDeliveryAddressAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal ReturnFormat As String)
            Me.AddDeliveryAddressAsync(Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues AddDeliveryAddress; the sixteen values in the array below must match the sixteen
        ''' parameters of the blocking function one for one.
        ''' </summary>
        Public Overloads Sub AddDeliveryAddressAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddDeliveryAddressOperationCompleted Is Nothing) Then
                Me.AddDeliveryAddressOperationCompleted = AddressOf Me.OnAddDeliveryAddressOperationCompleted
            End If
            Me.InvokeAsync("AddDeliveryAddress", New Object() {Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, ReturnFormat}, Me.AddDeliveryAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddDeliveryAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddDeliveryAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddDeliveryAddressCompleted(Me, New AddDeliveryAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Changes the options of a mailing that already exists; unlike CreateMailing it takes a
        ''' MailingGUID and has no customer application, product type or courier setting.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/UpdateMailingOptions", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateMailingOptions(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String) As String
            ' Every option is sent on each call, so updating one setting still needs the caller to
            ' supply the current values for all the others, including DespatchDate.
            Dim results() As Object = Me.Invoke("UpdateMailingOptions", New Object() {Username, Password, MailingGUID, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub UpdateMailingOptionsAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String)
            Me.UpdateMailingOptionsAsync(Username, Password, MailingGUID, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async form of UpdateMailingOptions; its completion arrives through
        ''' UpdateMailingOptionsCompleted.
        ''' </summary>
        Public Overloads Sub UpdateMailingOptionsAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.UpdateMailingOptionsOperationCompleted Is Nothing) Then
                Me.UpdateMailingOptionsOperationCompleted = AddressOf Me.OnUpdateMailingOptionsOperationCompleted
            End If
            Me.InvokeAsync("UpdateMailingOptions", New Object() {Username, Password, MailingGUID, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat}, Me.UpdateMailingOptionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateMailingOptionsOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateMailingOptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateMailingOptionsCompleted(Me, New UpdateMailingOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' FileData is the only binary field here and is sent as base64 text inside the SOAP body,
        ''' so the whole document is held in memory as bytes and again as the serialized request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String) As String
            ' Twenty-one values in signature order; Copies and Instances are Integer and go out as
            ' plain numbers with no range check on the client, so zero or negative counts reach
            ' the service as given.
            Dim results() As Object = Me.Invoke("AddTemplateFile", New Object() {Username, Password, MailingGUID, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the same twenty-one arguments with a Nothing state to the overload below.
        ''' </summary>
        Public Overloads Sub AddTemplateFileAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String)
            Me.AddTemplateFileAsync(Username, Password, MailingGUID, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of AddTemplateFile; a large FileData array stays referenced until the queued
        ''' request has been sent.
        ''' </summary>
        Public Overloads Sub AddTemplateFileAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddTemplateFileOperationCompleted Is Nothing) Then
                Me.AddTemplateFileOperationCompleted = AddressOf Me.OnAddTemplateFileOperationCompleted
            End If
            ' InvokeAsync uses the AddTemplateFile metadata, so FileData is base64-encoded here
            ' too, even though this overload lacks the attribute.
            Me.InvokeAsync("AddTemplateFile", New Object() {Username, Password, MailingGUID, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat}, Me.AddTemplateFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion for AddTemplateFile; as in the other callbacks, an error is only seen by a
        ''' subscriber through the Error of the arguments.
        ''' </summary>
        Private Sub OnAddTemplateFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddTemplateFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddTemplateFileCompleted(Me, New AddTemplateFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Needs both the mailing and the template identifiers, so it can only follow a template
        ''' upload whose reply supplied TemplateGUID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateBackgroundFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateBackgroundFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String) As String
            ' MailingGUID and TemplateGUID are both Guid, so swapping them in this array compiles
            ' and sends a well-formed but wrong request.
            Dim results() As Object = Me.Invoke("AddTemplateBackgroundFile", New Object() {Username, Password, MailingGUID, TemplateGUID, BackgroundName, FileName, FileData, EncryptionPassword, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddTemplateBackgroundFileAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String)
            Me.AddTemplateBackgroundFileAsync(Username, Password, MailingGUID, TemplateGUID, BackgroundName, FileName, FileData, EncryptionPassword, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues AddTemplateBackgroundFile and caches its completion delegate on first use, as the
        ''' other operations do.
        ''' </summary>
        Public Overloads Sub AddTemplateBackgroundFileAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddTemplateBackgroundFileOperationCompleted Is Nothing) Then
                Me.AddTemplateBackgroundFileOperationCompleted = AddressOf Me.OnAddTemplateBackgroundFileOperationCompleted
            End If
            Me.InvokeAsync("AddTemplateBackgroundFile", New Object() {Username, Password, MailingGUID, TemplateGUID, BackgroundName, FileName, FileData, EncryptionPassword, ReturnFormat}, Me.AddTemplateBackgroundFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTemplateBackgroundFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddTemplateBackgroundFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddTemplateBackgroundFileCompleted(Me, New AddTemplateBackgroundFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a template by name, with no file upload, so the request is small compared with
        ''' AddTemplateFile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFromLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String) As String
            ' Copies is sent as an Integer element; the reply is returned as the single string
            ' result.
            Dim results() As Object = Me.Invoke("AddTemplateFromLibrary", New Object() {Username, Password, MailingGUID, TemplateName, Copies, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddTemplateFromLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String)
            Me.AddTemplateFromLibraryAsync(Username, Password, MailingGUID, TemplateName, Copies, ReturnFormat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of AddTemplateFromLibrary, raising AddTemplateFromLibraryCompleted when the
        ''' reply arrives.
        ''' </summary>
        Public Overloads Sub AddTemplateFromLibraryAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String, ByVal userState As Object)
            If (Me.AddTemplateFromLibraryOperationCompleted Is Nothing) Then
                Me.AddTemplateFromLibraryOperationCompleted = AddressOf Me.OnAddTemplateFromLibraryOperationCompleted
            End If
            Me.InvokeAsync("AddTemplateFromLibrary", New Object() {Username, Password, MailingGUID, TemplateName, Copies, ReturnFormat}, Me.AddTemplateFromLibraryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for AddTemplateFromLibrary, skipped entirely when no handler is
        ''' attached to its event.
        ''' </summary>
        Private Sub OnAddTemplateFromLibraryOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddTemplateFromLibraryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddTemplateFromLibraryCompleted(Me, New AddTemplateFromLibraryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' OrderRef is a Long and is serialized as a 64-bit integer, so values wider than Integer
        ''' are sent without loss.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFromOrder", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String) As String
            ' Seven values in signature order: credentials, mailing, order reference, template
            ' name, copies and return format.
            Dim results() As Object = Me.Invoke("AddTemplateFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, TemplateName, Copies, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short async overload for AddTemplateFromOrder; it passes no user state.
        ''' </summary>
        Public Overloads Sub AddTemplateFromOrderAsync(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String)
            ' Forwards to the overload that takes userState, with Nothing in that position.
            Me.AddTemplateFromOrderAsync(Username, Password, MailingGUID, OrderRef, TemplateName, Copies, ReturnFormat, Nothing)
        End Sub
        
    End Class
    
End Namespace
