' Gives the rest of the program access to a remote SOAP service through one proxy class, DMWS,
' where every operation is a trio: a blocking method, a Begin method that starts the same request
' without waiting, and an End method that collects the reply. Each method packs its arguments into
' an Object array in declaration order and passes it, with the operation name as a string, to the
' inherited Invoke, BeginInvoke or EndInvoke. The base class builds the request from the
' attributes on the blocking method and posts it to Url. The first element of the returned array
' is then cast to String or Byte(). With Option Strict Off, those casts and any narrowing of
' arguments are checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace test.com.cfhdocmail.www
    
    ''' <summary>
    ''' DMWS is a thin proxy over one SOAP binding. Each public operation comes as a synchronous
    ''' method, a Begin method and an End method. All three hand a positional argument array to the
    ''' base Invoke or BeginInvoke. The message shape comes only from the attributes on the
    ''' synchronous method. DebuggerStepThrough makes the debugger step over these wrappers.
    ''' DesignerCategory("code") keeps the class, a Component through its base, opening as code
    ''' rather than in a designer. XmlInclude makes the ExtendedProperty array type known to the
    ''' serializer built for this binding, which ExtendedCall uses for its Properties parameter.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DMWSSoap", [Namespace]:="https://www.cfhdocmail.com/LiveAutoAPI/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExtendedProperty()))>  _
    Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Construction does no network work; a connection is made only when an operation is
        ''' called. Timeout, Credentials and Proxy keep the base class defaults. Every call, a large
        ''' upload included, must therefore finish within the default 100-second Timeout unless the
        ''' caller raises it.
        ''' </summary>
        Public Sub New()
            ' A VB constructor must call MyBase.New before any other statement, so the base
            ' protocol object is fully set up before the endpoint below is assigned to it.
            MyBase.New
            ' The path of this endpoint differs from the namespace in every SoapDocumentMethod
            ' attribute. The namespace names the contract and does not move. This Url alone
            ' decides which host and path receive requests. It can be reassigned after
            ' construction without touching any SOAPAction, because those are fixed by the
            ' attributes.
            Me.Url = "https://www.cfhdocmail.com/TestAPI2/DMWS.asmx"
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: the request body is one element named after the operation, in
        ''' the service namespace. It holds one child per parameter, named exactly as the parameter,
        ''' so renaming a parameter changes the element the server receives. The first attribute
        ''' argument is sent as the SOAPAction header. ZipFile is sent as base64 text, which grows
        ''' it by a third: n bytes become 4 × ceil(n / 3) characters, so a 3,000,000-byte zip
        ''' travels as 4,000,000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CreateFileMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateFileMailing(ByVal Username As String, ByVal Password As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal ZipFile() As Byte, ByVal ReturnFormat As String) As String
            ' Invoke finds this method by the name string, reads its attributes and parameter
            ' list, and maps the array onto the parameters by position. The string must match the
            ' method name exactly. The array must list the arguments in declaration order. A SOAP
            ' fault is thrown from here as a SoapException, and a transport failure as a
            ' WebException.
            Dim results() As Object = Me.Invoke("CreateFileMailing", New Object() {Username, Password, ZipFile, ReturnFormat})
            ' A wrapped response has one return element, so results(0) is the whole reply. With
            ' Option Strict Off this CType converts at run time. If results(0) is Nothing, the
            ' function returns Nothing instead of throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' BeginInvoke looks up the synchronous CreateFileMailing by name and uses its attributes.
        ''' The base64 encoding and the SOAPAction therefore apply here, even though this signature
        ''' has no XmlElement attribute. The call returns at once. callback runs when the response
        ''' arrives, and asyncState comes back unchanged through IAsyncResult.AsyncState.
        ''' </summary>
        Public Function BeginCreateFileMailing(ByVal Username As String, ByVal Password As String, ByVal ZipFile() As Byte, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here is the only handle to this request. It has to reach
            ' EndCreateFileMailing before the reply, or any fault the server sends back, can be
            ' seen. ZipFile goes in at index 2, as in the synchronous array.
            Return Me.BeginInvoke("CreateFileMailing", New Object() {Username, Password, ZipFile, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke blocks until the call started by BeginCreateFileMailing finishes, and rethrows
        ''' here any fault or transport error from that call. An IAsyncResult must be ended with the
        ''' End method of the same operation. A String reply passed to an End method that casts to
        ''' Byte() fails with an InvalidCastException.
        ''' </summary>
        Public Function EndCreateFileMailing(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke returns an Object array of the same shape Invoke returns in
            ' CreateFileMailing, with the single wrapped return value first.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This is the same run-time cast as in CreateFileMailing, so a reply with no return
            ' element comes back as Nothing rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' CreateMailing: DespatchDate is a Date, a value type, so it is always sent, even when
        ''' DespatchASAP is True. Nothing passed for it becomes the VB default date, 1 January 0001,
        ''' not an absent element. The serializer writes it as xsd:dateTime from the Date value as
        ''' given, so the caller picks the intended Kind. IsMono, IsDuplex, CourierDeliveryToSelf
        ''' and DespatchASAP also always travel as true or false; none of them can be left unset.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CreateMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateMailing(ByVal Username As String, ByVal Password As String, ByVal CustomerApplication As String, ByVal ProductType As String, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal CourierDeliveryToSelf As Boolean, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String) As String
            ' Seventeen positional values. Two swapped String arguments still compile and are sent
            ' under each other's element names. This array, the one in BeginCreateMailing and the
            ' parameter list must keep the same order.
            Dim results() As Object = Me.Invoke("CreateMailing", New Object() {Username, Password, CustomerApplication, ProductType, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, CourierDeliveryToSelf, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat})
            ' results(0) holds the reply text laid out according to ReturnFormat, which sits at
            ' index 16 of the request array. Nothing in this class parses it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same arguments as CreateMailing, followed by callback and asyncState. A parameter added
        ''' to the synchronous method must be added here at the same position. Otherwise the array
        ''' no longer lines up with the signature BeginInvoke maps it onto.
        ''' </summary>
        Public Function BeginCreateMailing(ByVal Username As String, ByVal Password As String, ByVal CustomerApplication As String, ByVal ProductType As String, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal CourierDeliveryToSelf As Boolean, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' DespatchASAP sits at index 10 and DespatchDate at 11, as in CreateMailing. The Date
            ' and Boolean values are boxed into the array, so changing the caller's variables
            ' after this call does not alter the request.
            Return Me.BeginInvoke("CreateMailing", New Object() {Username, Password, CustomerApplication, ProductType, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, CourierDeliveryToSelf, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only an IAsyncResult from BeginCreateMailing. results(0) is then the same String
        ''' that CreateMailing would have returned for the same arguments.
        ''' </summary>
        Public Function EndCreateMailing(ByVal asyncResult As System.IAsyncResult) As String
            ' This blocks the calling thread until the request started by BeginCreateMailing has
            ' finished. Called from inside the callback given to Begin, it returns at once,
            ' because the reply has already arrived by then.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast runs at run time under Option Strict Off, and a reply with no return
            ' element yields Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddMailingFilter: MailingGUID is a Guid, a value type, so it cannot be omitted; whatever
        ''' Guid is passed is sent. CategoryName and FilterValue are free text.
        ''' ListMailingFilterCategories and ListMailingFiltersForCategory take the same MailingGUID
        ''' and CategoryName pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingFilter", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingFilter(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal FilterValue As String, ByVal ReturnFormat As String) As String
            ' Six values: MailingGUID at index 2, CategoryName at 3, FilterValue at 4 and
            ' ReturnFormat at 5. Swapping the two Strings still compiles and sends each under the
            ' other's element name.
            Dim results() As Object = Me.Invoke("AddMailingFilter", New Object() {Username, Password, MailingGUID, CategoryName, FilterValue, ReturnFormat})
            ' Any outcome the server reports for the new filter is inside this text, shaped by
            ' ReturnFormat. The caller has to read it to know what happened.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The parameters mirror AddMailingFilter with callback and asyncState appended. The Guid
        ''' is boxed as it goes into the array, so the value sent is the one passed to this call.
        ''' </summary>
        Public Function BeginAddMailingFilter(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal FilterValue As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingFilter", New Object() {Username, Password, MailingGUID, CategoryName, FilterValue, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the same text AddMailingFilter would have returned. A fault from the server
        ''' is raised here, when the result is collected, not when Begin was called.
        ''' </summary>
        Public Function EndAddMailingFilter(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddDeliveryAddress: Address1 to Address6 are six separate elements sent in that order.
        ''' An unused line still takes its place in the array. Unlike AddAddress it has no
        ''' UseForProof, Email, telephone or Custom fields, so the two arrays cannot be copied from
        ''' one to the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDeliveryAddress", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDeliveryAddress(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal ReturnFormat As String) As String
            ' Sixteen values: Address1 to Address6 fill indices 3 to 8, Title is at 9 and
            ' CompanyName at 14. In AddAddress, Title sits at 10 because UseForProof comes before
            ' it.
            Dim results() As Object = Me.Invoke("AddDeliveryAddress", New Object() {Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, ReturnFormat})
            ' The reply text follows ReturnFormat at index 15. The delivery address is not echoed
            ' back as typed fields.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Sixteen arguments plus callback and asyncState. The six address lines keep the same
        ''' consecutive slots, 3 to 8, as in AddDeliveryAddress.
        ''' </summary>
        Public Function BeginAddDeliveryAddress(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddDeliveryAddress", New Object() {Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the reply of BeginAddDeliveryAddress as the same String that
        ''' AddDeliveryAddress returns. Any fault from the server is raised here.
        ''' </summary>
        Public Function EndAddDeliveryAddress(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' UpdateMailingOptions has the options of CreateMailing but picks the mailing by
        ''' MailingGUID. It has no CustomerApplication, ProductType or CourierDeliveryToSelf.
        ''' IsMono, IsDuplex, DespatchASAP and DespatchDate are value types, so every call sends a
        ''' value for each of them, even when only a String option is meant to change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/UpdateMailingOptions", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateMailingOptions(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String) As String
            ' Fifteen values. MailingName is at index 3 here but at 4 in CreateMailing, and
            ' DespatchDate is at 9 instead of 11, so an array cannot be carried over from
            ' CreateMailing by position.
            Dim results() As Object = Me.Invoke("UpdateMailingOptions", New Object() {Username, Password, MailingGUID, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat})
            ' The reply is text shaped by ReturnFormat at index 14. It reports on the whole set of
            ' options sent, since every option travels on each call.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The argument order matches UpdateMailingOptions. The three Booleans and the Date are
        ''' boxed, so the values captured are those held at the moment of this call.
        ''' </summary>
        Public Function BeginUpdateMailingOptions(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateMailingOptions", New Object() {Username, Password, MailingGUID, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks until the update started by BeginUpdateMailingOptions completes and then
        ''' returns its reply text.
        ''' </summary>
        Public Function EndUpdateMailingOptions(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddTemplateFile: 21 values. FileData is sent as base64, like ZipFile.
        ''' ProtectedAreaPassword and EncryptionPassword travel as ordinary body elements next to
        ''' it. Copies and Instances are Integers and always sent, so 0 reaches the server as a
        ''' value. InstancePageNumbers is a String, so its layout is not checked here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String) As String
            ' This list matches AddTemplateFileToLibrary entry for entry, except that MailingGUID
            ' comes third here. Each array must follow its own signature when either is edited.
            Dim results() As Object = Me.Invoke("AddTemplateFile", New Object() {Username, Password, MailingGUID, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat})
            ' The reply is text, not a typed identifier. Any GUID the server reports for the new
            ' template, such as one later passed as TemplateGUID, has to be read out of it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Twenty-one arguments plus callback and asyncState. FileData stays at index 5 and the two
        ''' password Strings at 13 and 14, matching the synchronous array.
        ''' </summary>
        Public Function BeginAddTemplateFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array holds a reference to the caller's FileData buffer, not a copy. Changing
            ' those bytes before the request has been written can change what is uploaded.
            Return Me.BeginInvoke("AddTemplateFile", New Object() {Username, Password, MailingGUID, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks until the upload started by BeginAddTemplateFile finishes. A large FileData
        ''' makes that wait longer, because the whole base64 body has to be sent first.
        ''' </summary>
        Public Function EndAddTemplateFile(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddTemplateBackgroundFile takes both MailingGUID and TemplateGUID, plus a base64
        ''' FileData. BackgroundName is also a parameter of AddTemplateFile and
        ''' AddTemplateBackgroundRule.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateBackgroundFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateBackgroundFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String) As String
            ' Nine values: MailingGUID at index 2 and TemplateGUID at 3 are both Guids, so passing
            ' them the wrong way round compiles and sends each under the other's name. FileData at
            ' index 6 is encoded as base64.
            Dim results() As Object = Me.Invoke("AddTemplateBackgroundFile", New Object() {Username, Password, MailingGUID, TemplateGUID, BackgroundName, FileName, FileData, EncryptionPassword, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' FileData is placed at index 6 by reference, as in the synchronous array, so the bytes
        ''' should stay unchanged until the request has been written.
        ''' </summary>
        Public Function BeginAddTemplateBackgroundFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateBackgroundFile", New Object() {Username, Password, MailingGUID, TemplateGUID, BackgroundName, FileName, FileData, EncryptionPassword, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply text of the background upload, or raises any fault that came back
        ''' for it.
        ''' </summary>
        Public Function EndAddTemplateBackgroundFile(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddTemplateFromLibrary chooses the template by the TemplateName text; no GUID is passed.
        ''' Copies is an Integer and always sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFromLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String) As String
            ' Six values. Copies at index 4 is boxed as an Integer and written as xsd:int, so any
            ' Integer, negative ones included, is sent as given.
            Dim results() As Object = Me.Invoke("AddTemplateFromLibrary", New Object() {Username, Password, MailingGUID, TemplateName, Copies, ReturnFormat})
            ' The reply text is shaped by ReturnFormat. No template identifier is returned in
            ' typed form.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same six arguments as AddTemplateFromLibrary, then callback and asyncState.
        ''' </summary>
        Public Function BeginAddTemplateFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateFromLibrary", New Object() {Username, Password, MailingGUID, TemplateName, Copies, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the reply of BeginAddTemplateFromLibrary and casts it to String at run
        ''' time.
        ''' </summary>
        Public Function EndAddTemplateFromLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddTemplateFromOrder: OrderRef is a Long and is sent as xsd:long. TemplateName and
        ''' Copies are sent together with it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFromOrder", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String) As String
            ' Seven values. OrderRef at index 3 is boxed as a 64-bit Long, with TemplateName at 4
            ' and Copies at 5 after it.
            Dim results() As Object = Me.Invoke("AddTemplateFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, TemplateName, Copies, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' OrderRef keeps its Long type here, so the same range is accepted asynchronously as in
        ''' AddTemplateFromOrder.
        ''' </summary>
        Public Function BeginAddTemplateFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, TemplateName, Copies, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply of the order-based template request once it has completed.
        ''' </summary>
        Public Function EndAddTemplateFromOrder(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddMailPackFromLibrary chooses the pack by the MailPackName text, not by a GUID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailPackFromLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailPackFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailPackName As String, ByVal ReturnFormat As String) As String
            ' Five values. MailPackName at index 3 is sent exactly as given, with no trimming or
            ' change of case on this side.
            Dim results() As Object = Me.Invoke("AddMailPackFromLibrary", New Object() {Username, Password, MailingGUID, MailPackName, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same five arguments as AddMailPackFromLibrary, then callback and asyncState.
        ''' </summary>
        Public Function BeginAddMailPackFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailPackName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailPackFromLibrary", New Object() {Username, Password, MailingGUID, MailPackName, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks until BeginAddMailPackFromLibrary's request completes and then returns its
        ''' text.
        ''' </summary>
        Public Function EndAddMailPackFromLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddMailPackFromOrder takes only the order reference and the mailing. No template name or
        ''' copy count is passed, unlike AddTemplateFromOrder.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailPackFromOrder", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailPackFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal ReturnFormat As String) As String
            ' Five values, with OrderRef at index 3 as an Int64: the same position and type as in
            ' AddTemplateFromOrder.
            Dim results() As Object = Me.Invoke("AddMailPackFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The Long OrderRef is boxed into the array, so the order reference sent is fixed when
        ''' this method is called.
        ''' </summary>
        Public Function BeginAddMailPackFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailPackFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the reply for the mail pack copied from an order.
        ''' </summary>
        Public Function EndAddMailPackFromOrder(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddDesignerTemplate sends TemplateLayout as a String rather than a file, so nothing is
        ''' base64-encoded here. BleedSupplied, Copies and SkipPreviewImageGeneration are value
        ''' types and always sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDesignerTemplate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDesignerTemplate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateLayout As String, ByVal DocumentType As String, ByVal AddressFontCode As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal SkipPreviewImageGeneration As Boolean, ByVal ReturnFormat As String) As String
            ' Ten values. TemplateLayout at index 3 is a String, so the serializer escapes
            ' characters such as < and & as XML entities instead of base64-encoding it. Copies
            ' sits at index 7.
            Dim results() As Object = Me.Invoke("AddDesignerTemplate", New Object() {Username, Password, MailingGUID, TemplateLayout, DocumentType, AddressFontCode, BleedSupplied, Copies, SkipPreviewImageGeneration, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' TemplateLayout is passed as a String reference. Strings cannot be changed in place, so
        ''' the layout sent is the one given here.
        ''' </summary>
        Public Function BeginAddDesignerTemplate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateLayout As String, ByVal DocumentType As String, ByVal AddressFontCode As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal SkipPreviewImageGeneration As Boolean, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddDesignerTemplate", New Object() {Username, Password, MailingGUID, TemplateLayout, DocumentType, AddressFontCode, BleedSupplied, Copies, SkipPreviewImageGeneration, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply text for the designer template, or raises any fault that came
        ''' back for it.
        ''' </summary>
        Public Function EndAddDesignerTemplate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddDesignerImage uploads FileData as base64, growing it by a third. ImageRotation is a
        ''' Double, sent as xsd:double, so a fractional value such as 12.5 arrives as given.
        ''' ImageFitOption is free text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDesignerImage", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDesignerImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String) As String
            ' Nine values: FileData at index 5 travels as base64 and ImageRotation at 6 as a
            ' Double. A 9,000-byte image becomes 4 × 3,000 = 12,000 characters on the wire.
            Dim results() As Object = Me.Invoke("AddDesignerImage", New Object() {Username, Password, MailingGUID, PartDisplayName, FileName, FileData, ImageRotation, ImageFitOption, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' FileData is stored by reference at index 5, so the image bytes should not be modified
        ''' until the request is written.
        ''' </summary>
        Public Function BeginAddDesignerImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddDesignerImage", New Object() {Username, Password, MailingGUID, PartDisplayName, FileName, FileData, ImageRotation, ImageFitOption, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks until the image upload finishes. The wait grows with the base64 size of
        ''' FileData.
        ''' </summary>
        Public Function EndAddDesignerImage(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddDesignerStoredImage has the same placement fields as AddDesignerImage, but names an
        ''' image by ImageName instead of uploading bytes. The request stays small whatever the
        ''' image size.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDesignerStoredImage", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDesignerStoredImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal ImageName As String, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String) As String
            ' Eight values. ImageName at index 4 takes the place of the FileName and FileData pair
            ' of AddDesignerImage, which moves ImageRotation from index 6 to 5.
            Dim results() As Object = Me.Invoke("AddDesignerStoredImage", New Object() {Username, Password, MailingGUID, PartDisplayName, ImageName, ImageRotation, ImageFitOption, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same arguments as AddDesignerStoredImage. Only names and numbers are sent, so the
        ''' request stays small.
        ''' </summary>
        Public Function BeginAddDesignerStoredImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal ImageName As String, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddDesignerStoredImage", New Object() {Username, Password, MailingGUID, PartDisplayName, ImageName, ImageRotation, ImageFitOption, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for placing a stored image.
        ''' </summary>
        Public Function EndAddDesignerStoredImage(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddDesignerText: the colour goes as three separate Integer channels, FontColourRed,
        ''' FontColourGreen and FontColourBlue, not one packed value. FontSize is an Integer, so a
        ''' fractional size cannot be expressed. Bold, Italic and Underline are always sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDesignerText", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDesignerText(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal TextContent As String, ByVal FontSize As Integer, ByVal FontName As String, ByVal Bold As Boolean, ByVal Italic As Boolean, ByVal Underline As Boolean, ByVal TextJustification As String, ByVal FontColourRed As Integer, ByVal FontColourGreen As Integer, ByVal FontColourBlue As Integer, ByVal ReturnFormat As String) As String
            ' Fifteen values: FontSize at 5, Bold, Italic and Underline at 7 to 9, and the colour
            ' channels at 11, 12 and 13. The channel Integers are sent as given; no range such as
            ' 0 to 255 is enforced here.
            Dim results() As Object = Me.Invoke("AddDesignerText", New Object() {Username, Password, MailingGUID, PartDisplayName, TextContent, FontSize, FontName, Bold, Italic, Underline, TextJustification, FontColourRed, FontColourGreen, FontColourBlue, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The colour channels keep their positions 11 to 13 here, so red, green and blue cannot be
        ''' reordered without changing both arrays.
        ''' </summary>
        Public Function BeginAddDesignerText(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal TextContent As String, ByVal FontSize As Integer, ByVal FontName As String, ByVal Bold As Boolean, ByVal Italic As Boolean, ByVal Underline As Boolean, ByVal TextJustification As String, ByVal FontColourRed As Integer, ByVal FontColourGreen As Integer, ByVal FontColourBlue As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddDesignerText", New Object() {Username, Password, MailingGUID, PartDisplayName, TextContent, FontSize, FontName, Bold, Italic, Underline, TextJustification, FontColourRed, FontColourGreen, FontColourBlue, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the reply for the text part added through BeginAddDesignerText.
        ''' </summary>
        Public Function EndAddDesignerText(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' SetMailPackVariableValue is scoped by MailingGUID alone. SetTemplateVariableValue takes
        ''' the same name and value plus a TemplateGUID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/SetMailPackVariableValue", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetMailPackVariableValue(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String) As String
            ' Six values. VariableName at 3 and VariableValue at 4 are both Strings, so swapping
            ' them compiles and sends the name as the value.
            Dim results() As Object = Me.Invoke("SetMailPackVariableValue", New Object() {Username, Password, MailingGUID, VariableName, VariableValue, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same order as SetMailPackVariableValue, with callback and asyncState last.
        ''' </summary>
        Public Function BeginSetMailPackVariableValue(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetMailPackVariableValue", New Object() {Username, Password, MailingGUID, VariableName, VariableValue, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply text after the mail pack variable has been sent.
        ''' </summary>
        Public Function EndSetMailPackVariableValue(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' SetTemplateVariableValue needs both MailingGUID and TemplateGUID.
        ''' ListMailingVariableValues takes the same pair with a VariableName.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/SetTemplateVariableValue", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetTemplateVariableValue(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String) As String
            ' Seven values: the two Guids at 2 and 3, then VariableName at 4 and VariableValue at
            ' 5. Those two sit one place later than in SetMailPackVariableValue.
            Dim results() As Object = Me.Invoke("SetTemplateVariableValue", New Object() {Username, Password, MailingGUID, TemplateGUID, VariableName, VariableValue, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' TemplateGUID comes after MailingGUID here too. Both are Guids, so the compiler cannot
        ''' tell them apart.
        ''' </summary>
        Public Function BeginSetTemplateVariableValue(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetTemplateVariableValue", New Object() {Username, Password, MailingGUID, TemplateGUID, VariableName, VariableValue, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the reply for the template variable value.
        ''' </summary>
        Public Function EndSetTemplateVariableValue(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddTemplateUseRule sends one rule per call. AddressField, DataFormat and the From and To
        ''' equation and data pairs are all Strings, so their values are not checked before sending.
        ''' AndGroup is also a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateUseRule", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateUseRule(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String) As String
            ' Twelve values: AndGroup at 4, AddressField at 5, FromEquation and FromData at 7 and
            ' 8, then ToEquation and ToData at 9 and 10. Adding several rules takes one call, and
            ' one round trip, per rule.
            Dim results() As Object = Me.Invoke("AddTemplateUseRule", New Object() {Username, Password, MailingGUID, TemplateGUID, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same twelve arguments as AddTemplateUseRule, then callback and asyncState. Several rules
        ''' can be started this way without waiting for each reply in turn.
        ''' </summary>
        Public Function BeginAddTemplateUseRule(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateUseRule", New Object() {Username, Password, MailingGUID, TemplateGUID, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for one rule. Each Begin needs its own End with its own
        ''' IAsyncResult.
        ''' </summary>
        Public Function EndAddTemplateUseRule(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddTemplateBackgroundRule takes the fields of AddTemplateUseRule in the same order, with
        ''' BackgroundName inserted after TemplateGUID. An array copied from the other operation
        ''' would be one place out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateBackgroundRule", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateBackgroundRule(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String) As String
            ' Thirteen values. BackgroundName at index 4 pushes AndGroup to 5 and ToData to 11,
            ' one place later than in AddTemplateUseRule.
            Dim results() As Object = Me.Invoke("AddTemplateBackgroundRule", New Object() {Username, Password, MailingGUID, TemplateGUID, BackgroundName, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The arguments match AddTemplateBackgroundRule, with BackgroundName kept at index 4.
        ''' </summary>
        Public Function BeginAddTemplateBackgroundRule(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateBackgroundRule", New Object() {Username, Password, MailingGUID, TemplateGUID, BackgroundName, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the reply for the background rule.
        ''' </summary>
        Public Function EndAddTemplateBackgroundRule(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddMailingListFile sends FileData as base64. HasHeaders is always sent. SheetName,
        ''' MappingDelimiter, MappingFixedWidthChars and MappingName are in the same order as in
        ''' AddMailingListString, AddMailingListFileToLibrary and both ForAddressCount operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' Twelve values: FileName at 3, FileData at 4 as base64, DataFormat at 5, HasHeaders
            ' at 6 and the four mapping Strings at 7 to 10. A 30,000-byte list file travels as
            ' 40,000 characters.
            Dim results() As Object = Me.Invoke("AddMailingListFile", New Object() {Username, Password, MailingGUID, FileName, FileData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' FileData at index 4 is held by reference until the request is written, so the caller's
        ''' buffer should be left as it is until then.
        ''' </summary>
        Public Function BeginAddMailingListFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FileName As String, ByVal FileData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListFile", New Object() {Username, Password, MailingGUID, FileName, FileData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks until the list upload completes. The time grows with the encoded size of
        ''' FileData.
        ''' </summary>
        Public Function EndAddMailingListFile(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddMailingListString sends MailingListData as XML character data, escaped by the
        ''' serializer, so it does not grow by the base64 third. The mapping parameters after it
        ''' match AddMailingListFile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListString", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListString(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' Eleven values. MailingListData at 3 replaces FileName and FileData, so DataFormat
            ' moves to 4 and each later mapping argument sits one place earlier than in
            ' AddMailingListFile.
            Dim results() As Object = Me.Invoke("AddMailingListString", New Object() {Username, Password, MailingGUID, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same eleven arguments as AddMailingListString. The list text is sent escaped, not
        ''' base64-encoded.
        ''' </summary>
        Public Function BeginAddMailingListString(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListString", New Object() {Username, Password, MailingGUID, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply text for the list that was sent as a String.
        ''' </summary>
        Public Function EndAddMailingListString(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddMailingListFromLibrary chooses the list by the MailingListName text; no GUID
        ''' identifies it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFromLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListName As String, ByVal ReturnFormat As String) As String
            ' Five values. MailingListName at index 3 is sent as given and is the only thing that
            ' names the list.
            Dim results() As Object = Me.Invoke("AddMailingListFromLibrary", New Object() {Username, Password, MailingGUID, MailingListName, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same five arguments as AddMailingListFromLibrary, then callback and asyncState.
        ''' </summary>
        Public Function BeginAddMailingListFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListFromLibrary", New Object() {Username, Password, MailingGUID, MailingListName, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the reply for the library list request.
        ''' </summary>
        Public Function EndAddMailingListFromLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddMailingListFromOrder: OrderRef is an Integer here, while AddTemplateFromOrder,
        ''' AddMailPackFromOrder and GetMailingGUIDFromOrderRef take a Long. A reference held in a
        ''' Long above 2,147,483,647 throws an OverflowException when converted to be passed in.
        ''' With Option Strict Off that conversion is implicit, so the failure shows only at run
        ''' time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFromOrder", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Integer, ByVal ReturnFormat As String) As String
            ' Five values. OrderRef is boxed here as an Int32, so the request carries an xsd:int
            ' element, not the xsd:long that AddTemplateFromOrder and AddMailPackFromOrder send.
            Dim results() As Object = Me.Invoke("AddMailingListFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' OrderRef keeps its Integer type in this asynchronous form too, at index 3 of the array.
        ''' </summary>
        Public Function BeginAddMailingListFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for the list copied from an order.
        ''' </summary>
        Public Function EndAddMailingListFromOrder(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddAddress: 39 values, the longest array in the class. Address1 to Address6, Custom1 to
        ''' Custom10 and the contact fields are all Strings placed only by position. A slip in this
        ''' array moves text between fields without any compile or run-time error. UseForProof and
        ''' StreamPages1 to StreamPages3 are value types and are always sent; a StreamPages of 0 is
        ''' a value the server receives, not an omission.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddAddress", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddAddress(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal UseForProof As Boolean, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal Email As String, ByVal Telephone As String, ByVal DirectLine As String, ByVal Mobile As String, ByVal Facsimile As String, ByVal ExtraInfo As String, ByVal Notes As String, ByVal CustomerAddressID As String, ByVal CustomerImportID As String, ByVal StreamPages1 As Integer, ByVal StreamPages2 As Integer, ByVal StreamPages3 As Integer, ByVal Custom1 As String, ByVal Custom2 As String, ByVal Custom3 As String, ByVal Custom4 As String, ByVal Custom5 As String, ByVal Custom6 As String, ByVal Custom7 As String, ByVal Custom8 As String, ByVal Custom9 As String, ByVal Custom10 As String, ByVal ReturnFormat As String) As String
            ' Thirty-nine values: UseForProof at 9, contact fields from Title at 10 to
            ' CustomerImportID at 24, StreamPages1 to 3 at 25 to 27, Custom1 to Custom10 at 28 to
            ' 37, and ReturnFormat last at 38. These anchors give a quick check after any edit.
            Dim results() As Object = Me.Invoke("AddAddress", New Object() {Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, UseForProof, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, Email, Telephone, DirectLine, Mobile, Facsimile, ExtraInfo, Notes, CustomerAddressID, CustomerImportID, StreamPages1, StreamPages2, StreamPages3, Custom1, Custom2, Custom3, Custom4, Custom5, Custom6, Custom7, Custom8, Custom9, Custom10, ReturnFormat})
            ' The reply is text shaped by ReturnFormat. None of the thirty-nine fields come back
            ' as typed values.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forty-one parameters: the thirty-nine of AddAddress, followed by callback and
        ''' asyncState.
        ''' </summary>
        Public Function BeginAddAddress(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal UseForProof As Boolean, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal Email As String, ByVal Telephone As String, ByVal DirectLine As String, ByVal Mobile As String, ByVal Facsimile As String, ByVal ExtraInfo As String, ByVal Notes As String, ByVal CustomerAddressID As String, ByVal CustomerImportID As String, ByVal StreamPages1 As Integer, ByVal StreamPages2 As Integer, ByVal StreamPages3 As Integer, ByVal Custom1 As String, ByVal Custom2 As String, ByVal Custom3 As String, ByVal Custom4 As String, ByVal Custom5 As String, ByVal Custom6 As String, ByVal Custom7 As String, ByVal Custom8 As String, ByVal Custom9 As String, ByVal Custom10 As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' This array must match the AddAddress array entry for entry. Both are long enough
            ' that a change to one is easy to miss in the other.
            Return Me.BeginInvoke("AddAddress", New Object() {Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, UseForProof, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, Email, Telephone, DirectLine, Mobile, Facsimile, ExtraInfo, Notes, CustomerAddressID, CustomerImportID, StreamPages1, StreamPages2, StreamPages3, Custom1, Custom2, Custom3, Custom4, Custom5, Custom6, Custom7, Custom8, Custom9, Custom10, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the reply for one address. Adding many addresses this way takes one Begin
        ''' and one End per address.
        ''' </summary>
        Public Function EndAddAddress(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddSelf passes no address fields, only the mailing and the return format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddSelf", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddSelf(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values: the credentials, MailingGUID at 2 and ReturnFormat at 3. This is the
            ' same shape as CancelMailing, DeleteMailing and GetStatus.
            Dim results() As Object = Me.Invoke("AddSelf", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same four arguments as AddSelf, then callback and asyncState.
        ''' </summary>
        Public Function BeginAddSelf(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddSelf", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply text once the AddSelf request has completed.
        ''' </summary>
        Public Function EndAddSelf(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AutoCorrectAddresses: CorrectionMethod is free text; no set of allowed values is
        ''' enforced here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AutoCorrectAddresses", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutoCorrectAddresses(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CorrectionMethod As String, ByVal ReturnFormat As String) As String
            ' Five values. CorrectionMethod at index 3 is sent exactly as given.
            Dim results() As Object = Me.Invoke("AutoCorrectAddresses", New Object() {Username, Password, MailingGUID, CorrectionMethod, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same arguments as AutoCorrectAddresses. The call returns before the server has finished
        ''' any correction work.
        ''' </summary>
        Public Function BeginAutoCorrectAddresses(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CorrectionMethod As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AutoCorrectAddresses", New Object() {Username, Password, MailingGUID, CorrectionMethod, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks until the correction request has replied, then returns the reply text.
        ''' </summary>
        Public Function EndAutoCorrectAddresses(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' SetMailingListProofOption: ProofOption is free text, sent as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/SetMailingListProofOption", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetMailingListProofOption(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ProofOption As String, ByVal ReturnFormat As String) As String
            ' Five values with ProofOption at 3. The shape is the same as AutoCorrectAddresses, so
            ' only the operation name string and its SOAPAction separate the two requests.
            Dim results() As Object = Me.Invoke("SetMailingListProofOption", New Object() {Username, Password, MailingGUID, ProofOption, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same five arguments as SetMailingListProofOption, then callback and asyncState.
        ''' </summary>
        Public Function BeginSetMailingListProofOption(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ProofOption As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetMailingListProofOption", New Object() {Username, Password, MailingGUID, ProofOption, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the reply for the proof option.
        ''' </summary>
        Public Function EndSetMailingListProofOption(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' CancelMailing, DeleteMailing and CancelMailingApproval take identical arguments and
        ''' differ only in SOAPAction. Calling the wrong wrapper sends a valid but different
        ''' request, and the compiler cannot catch it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CancelMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values, in the same order as DeleteMailing, UserApproveMailing and
            ' CancelMailingApproval. The "CancelMailing" string is what makes this a cancel
            ' request.
            Dim results() As Object = Me.Invoke("CancelMailing", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The name string here must also read "CancelMailing". BeginInvoke uses it to find the
        ''' attributes of the synchronous method.
        ''' </summary>
        Public Function BeginCancelMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CancelMailing", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for the cancel request.
        ''' </summary>
        Public Function EndCancelMailing(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' DeleteMailing takes the same arguments as CancelMailing, so only the method name
        ''' separates the two requests.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/DeleteMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' The "DeleteMailing" string must match this method's name. Pointing it at
            ' "CancelMailing" would pick up that method's attributes and send a cancel instead.
            Dim results() As Object = Me.Invoke("DeleteMailing", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The same name string rule applies to this asynchronous form.
        ''' </summary>
        Public Function BeginDeleteMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteMailing", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the reply for the delete request.
        ''' </summary>
        Public Function EndDeleteMailing(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' DeleteTemplate needs both MailingGUID and TemplateGUID. DeleteMailPack and
        ''' DeleteMailingList take only MailingGUID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/DeleteTemplate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteTemplate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Five values: MailingGUID at 2 and TemplateGUID at 3. Both are Guids, so the compiler
            ' does not catch them swapped.
            Dim results() As Object = Me.Invoke("DeleteTemplate", New Object() {Username, Password, MailingGUID, TemplateGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The Guid order matches DeleteTemplate, with MailingGUID first.
        ''' </summary>
        Public Function BeginDeleteTemplate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteTemplate", New Object() {Username, Password, MailingGUID, TemplateGUID, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply once the template deletion request has completed.
        ''' </summary>
        Public Function EndDeleteTemplate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' DeleteMailPack is identified by MailingGUID alone; no pack name is passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/DeleteMailPack", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteMailPack(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' The array has the same four values as DeleteMailingList; only the operation name
            ' string differs.
            Dim results() As Object = Me.Invoke("DeleteMailPack", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same four arguments as DeleteMailPack, then callback and asyncState.
        ''' </summary>
        Public Function BeginDeleteMailPack(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteMailPack", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the reply for the mail pack deletion.
        ''' </summary>
        Public Function EndDeleteMailPack(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' DeleteMailingList is identified by MailingGUID alone, like DeleteMailPack.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/DeleteMailingList", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteMailingList(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' This array has the same shape as DeleteMailPack and CancelMailing, so the name
            ' string alone picks which operation is sent.
            Dim results() As Object = Me.Invoke("DeleteMailingList", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same four arguments as DeleteMailingList, then callback and asyncState.
        ''' </summary>
        Public Function BeginDeleteMailingList(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteMailingList", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for the list deletion.
        ''' </summary>
        Public Function EndDeleteMailingList(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' GetTemplateImage: a successful reply is binary, so this operation has
        ''' FailureReturnFormat instead of ReturnFormat. The return element is declared base64Binary
        ''' and decoded into the Byte() before it is returned. PageNumber is an Integer and always
        ''' sent. The lookup is by TemplateGUID alone; no MailingGUID is passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetTemplateImage", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTemplateImage(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Five values: TemplateGUID at 2, PageNumber at 3 boxed as an Int32, and
            ' FailureReturnFormat at 4.
            Dim results() As Object = Me.Invoke("GetTemplateImage", New Object() {Username, Password, TemplateGUID, PageNumber, FailureReturnFormat})
            ' CType on Nothing gives Nothing for an array. A caller writing the result to a file
            ' or stream needs its own Nothing check before using Length.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' This starts the same image request. The bytes are collected through EndGetTemplateImage,
        ''' which casts to Byte() rather than String.
        ''' </summary>
        Public Function BeginGetTemplateImage(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTemplateImage", New Object() {Username, Password, TemplateGUID, PageNumber, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply was decoded from base64 before it reaches results(0), so the Byte() holds raw
        ''' bytes: 4,000,000 characters on the wire give 3,000,000 bytes here.
        ''' </summary>
        Public Function EndGetTemplateImage(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' A reply with no return element gives a Nothing array here, just as in
            ' GetTemplateImage.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' ProcessMailing: 15 values. Submit, PartialProcess, MaxPriceExVAT and
        ''' SkipPreviewImageGeneration are value types and always sent, so a MaxPriceExVAT of 0 is
        ''' sent as 0, not omitted. MaxPriceExVAT is a Double, and a price such as 0.1 cannot be
        ''' held exactly in binary floating point. EmailSuccessList, EmailErrorList,
        ''' HttpPostOnSuccess and HttpPostOnError are Strings and are not checked here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ProcessMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CustomerApplication As String, ByVal Submit As Boolean, ByVal PartialProcess As Boolean, ByVal MaxPriceExVAT As Double, ByVal POReference As String, ByVal PaymentMethod As String, ByVal SkipPreviewImageGeneration As Boolean, ByVal EmailSuccessList As String, ByVal EmailErrorList As String, ByVal HttpPostOnSuccess As String, ByVal HttpPostOnError As String, ByVal ReturnFormat As String) As String
            ' Fifteen values: Submit at 4, PartialProcess at 5, MaxPriceExVAT at 6 boxed as a
            ' Double, then the four notification Strings at 10 to 13 before ReturnFormat at 14.
            Dim results() As Object = Me.Invoke("ProcessMailing", New Object() {Username, Password, MailingGUID, CustomerApplication, Submit, PartialProcess, MaxPriceExVAT, POReference, PaymentMethod, SkipPreviewImageGeneration, EmailSuccessList, EmailErrorList, HttpPostOnSuccess, HttpPostOnError, ReturnFormat})
            ' The reply is text shaped by ReturnFormat. No price or status is returned as a typed
            ' value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Fifteen values plus callback and asyncState. This array must match the ProcessMailing
        ''' array position for position.
        ''' </summary>
        Public Function BeginProcessMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CustomerApplication As String, ByVal Submit As Boolean, ByVal PartialProcess As Boolean, ByVal MaxPriceExVAT As Double, ByVal POReference As String, ByVal PaymentMethod As String, ByVal SkipPreviewImageGeneration As Boolean, ByVal EmailSuccessList As String, ByVal EmailErrorList As String, ByVal HttpPostOnSuccess As String, ByVal HttpPostOnError As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Double at index 6 is boxed here, so the price limit sent is fixed at the moment
            ' Begin is called.
            Return Me.BeginInvoke("ProcessMailing", New Object() {Username, Password, MailingGUID, CustomerApplication, Submit, PartialProcess, MaxPriceExVAT, POReference, PaymentMethod, SkipPreviewImageGeneration, EmailSuccessList, EmailErrorList, HttpPostOnSuccess, HttpPostOnError, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks until the processing request has replied. Any fault the server returned is
        ''' raised here.
        ''' </summary>
        Public Function EndProcessMailing(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' GetMailingDetails returns a String laid out by ReturnFormat, not a typed object. Any
        ''' parsing is up to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingDetails", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMailingDetails(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values. The whole reply is one String, returned unchanged.
            Dim results() As Object = Me.Invoke("GetMailingDetails", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same four arguments as GetMailingDetails, then callback and asyncState.
        ''' </summary>
        Public Function BeginGetMailingDetails(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMailingDetails", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the details text collected from BeginGetMailingDetails.
        ''' </summary>
        Public Function EndGetMailingDetails(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' GetStatus returns a String laid out by ReturnFormat. Polling it means one full SOAP
        ''' round trip per call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetStatus", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatus(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values, the same shape as GetMailingDetails. A loop calling GetStatus sends the
            ' full request each time, because this class keeps no cache.
            Dim results() As Object = Me.Invoke("GetStatus", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This lets a status poll run without blocking the caller. The poll's result is known only
        ''' once its End has been called.
        ''' </summary>
        Public Function BeginGetStatus(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetStatus", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the status text of one poll.
        ''' </summary>
        Public Function EndGetStatus(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' GetProofFile returns the proof as bytes decoded from base64. FailureReturnFormat is used
        ''' because a successful reply is binary.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetProofFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProofFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four values. results(0) is the decoded byte array, so a 600,000-byte proof needs
            ' 800,000 characters of response before decoding.
            Dim results() As Object = Me.Invoke("GetProofFile", New Object() {Username, Password, MailingGUID, FailureReturnFormat})
            ' This returns Nothing when the response carries no return element, so check before
            ' reading Length.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Same four arguments as GetProofFile, then callback and asyncState.
        ''' </summary>
        Public Function BeginGetProofFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetProofFile", New Object() {Username, Password, MailingGUID, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the decoded proof bytes, or Nothing when the reply has no return element.
        ''' </summary>
        Public Function EndGetProofFile(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' GetProofImage is selected by MailingGUID and PageNumber. PageNumber is an Integer and
        ''' always sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetProofImage", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProofImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Five values. PageNumber at index 3 is sent as xsd:int exactly as passed; this class
            ' does not convert it between zero-based and one-based numbering.
            Dim results() As Object = Me.Invoke("GetProofImage", New Object() {Username, Password, MailingGUID, PageNumber, FailureReturnFormat})
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Same five arguments as GetProofImage, then callback and asyncState.
        ''' </summary>
        Public Function BeginGetProofImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetProofImage", New Object() {Username, Password, MailingGUID, PageNumber, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the proof page image as raw bytes.
        ''' </summary>
        Public Function EndGetProofImage(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' GetBalance takes no mailing. AccountType is free text that chooses which balance is
        ''' asked for.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetBalance", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBalance(ByVal Username As String, ByVal Password As String, ByVal AccountType As String, ByVal ReturnFormat As String) As String
            ' Four values. AccountType at index 2 takes the slot that MailingGUID holds in most
            ' mailing operations.
            Dim results() As Object = Me.Invoke("GetBalance", New Object() {Username, Password, AccountType, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same four arguments as GetBalance, then callback and asyncState.
        ''' </summary>
        Public Function BeginGetBalance(ByVal Username As String, ByVal Password As String, ByVal AccountType As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBalance", New Object() {Username, Password, AccountType, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the balance text laid out by ReturnFormat.
        ''' </summary>
        Public Function EndGetBalance(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' GetMailingGUIDFromOrderRef: the reply is a String laid out by ReturnFormat, not a
        ''' System.Guid. It has to be turned into a Guid before it can be passed to any operation
        ''' taking MailingGUID. OrderRef is a Long and is sent as xsd:long.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingGUIDFromOrderRef", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMailingGUIDFromOrderRef(ByVal Username As String, ByVal Password As String, ByVal OrderRef As Long, ByVal ReturnFormat As String) As String
            ' Four values, with OrderRef at 2 boxed as an Int64. To use the reply as a
            ' MailingGUID, extract the identifier from the text and parse it, for example with
            ' Guid.Parse, before passing it on.
            Dim results() As Object = Me.Invoke("GetMailingGUIDFromOrderRef", New Object() {Username, Password, OrderRef, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' OrderRef stays a Long here, as in the synchronous form.
        ''' </summary>
        Public Function BeginGetMailingGUIDFromOrderRef(ByVal Username As String, ByVal Password As String, ByVal OrderRef As Long, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMailingGUIDFromOrderRef", New Object() {Username, Password, OrderRef, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply text, not a Guid. The same parsing step applies before the
        ''' identifier can be reused.
        ''' </summary>
        Public Function EndGetMailingGUIDFromOrderRef(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' UserApproveMailing and CancelMailingApproval take identical arguments; only the
        ''' SOAPAction tells them apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/UserApproveMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserApproveMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values, in the same positions as CancelMailingApproval. Only the operation name
            ' string distinguishes the two requests.
            Dim results() As Object = Me.Invoke("UserApproveMailing", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same four arguments as UserApproveMailing, then callback and asyncState.
        ''' </summary>
        Public Function BeginUserApproveMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserApproveMailing", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This collects the reply for the approval request.
        ''' </summary>
        Public Function EndUserApproveMailing(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' CancelMailingApproval has the same argument list as UserApproveMailing and
        ''' CancelMailing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CancelMailingApproval", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelMailingApproval(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' The "CancelMailingApproval" string selects this method's attributes. Its array is
            ' identical to UserApproveMailing's.
            Dim results() As Object = Me.Invoke("CancelMailingApproval", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same four arguments as CancelMailingApproval, then callback and asyncState.
        ''' </summary>
        Public Function BeginCancelMailingApproval(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CancelMailingApproval", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for withdrawing the approval.
        ''' </summary>
        Public Function EndCancelMailingApproval(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ListMailings: 17 values. SubmittedFrom and SubmittedTo are Dates, a value type, so both
        ''' are always sent; a Date left at its VB default sends 1 January 0001. PageSize and
        ''' PageNumber are Integers and always sent. ListFormat shapes a successful list, and
        ''' FailureReturnFormat shapes a failure.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailings", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListMailings(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Seventeen values: SubmittedFrom and SubmittedTo at 3 and 4, the four Boolean filters
            ' at 6 to 9, PageSize and PageNumber at 11 and 12, ListFormat at 15 and
            ' FailureReturnFormat at 16.
            Dim results() As Object = Me.Invoke("ListMailings", New Object() {Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            ' The list arrives as one String in the ListFormat layout, holding one page only.
            ' Further pages need further calls with a different PageNumber.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same seventeen arguments as ListMailings. The two Dates are boxed at the moment of this
        ''' call.
        ''' </summary>
        Public Function BeginListMailings(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListMailings", New Object() {Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns one page of the mailing list text.
        ''' </summary>
        Public Function EndListMailings(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ListMailingsPageCount takes the filters of ListMailings in the same order, without
        ''' PageNumber, SortColumn, SortDescending and ListFormat. Both argument lists have to be
        ''' kept in step when a filter is added or moved.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailingsPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListMailingsPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Thirteen values. Positions 0 to 11 match ListMailings exactly, and ReturnFormat at
            ' 12 takes the place PageNumber has there. Passing the same filters and PageSize to
            ' both keeps the page count in step with the pages.
            Dim results() As Object = Me.Invoke("ListMailingsPageCount", New Object() {Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same thirteen arguments as ListMailingsPageCount, then callback and asyncState.
        ''' </summary>
        Public Function BeginListMailingsPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListMailingsPageCount", New Object() {Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the page count as text. Any number in it has to be parsed by the caller.
        ''' </summary>
        Public Function EndListMailingsPageCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ListLibraryTemplates: AddressedDocumentsOnly, Inserts, PageSize, PageNumber and
        ''' SortDescending are value types and always sent. ListFormat applies on success,
        ''' FailureReturnFormat on failure.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryTemplates", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListLibraryTemplates(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Twelve values: AddressedDocumentsOnly at 3, SearchText at 4, Inserts at 5, then
            ' PageSize and PageNumber at 6 and 7.
            Dim results() As Object = Me.Invoke("ListLibraryTemplates", New Object() {Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same twelve arguments as ListLibraryTemplates, then callback and asyncState.
        ''' </summary>
        Public Function BeginListLibraryTemplates(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryTemplates", New Object() {Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns one page of library templates as text.
        ''' </summary>
        Public Function EndListLibraryTemplates(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Has the filters of ListLibraryTemplates minus the paging and sort arguments. The two
        ''' lists share the same order and should be edited together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryTemplatesPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListLibraryTemplatesPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Eight values. Positions 0 to 6 match ListLibraryTemplates, with ReturnFormat at 7
            ' where PageNumber sits there.
            Dim results() As Object = Me.Invoke("ListLibraryTemplatesPageCount", New Object() {Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same eight arguments as ListLibraryTemplatesPageCount, then callback and asyncState.
        ''' </summary>
        Public Function BeginListLibraryTemplatesPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryTemplatesPageCount", New Object() {Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the template page count as text.
        ''' </summary>
        Public Function EndListLibraryTemplatesPageCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ListLibraryBackgrounds pages by PageSize and PageNumber, both always sent, and sorts by
        ''' the SortColumn text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryBackgrounds", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListLibraryBackgrounds(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Ten values: SearchText at 3, PageSize at 4, PageNumber at 5, SortColumn at 6 and
            ' SortDescending at 7.
            Dim results() As Object = Me.Invoke("ListLibraryBackgrounds", New Object() {Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same ten arguments as ListLibraryBackgrounds, then callback and asyncState.
        ''' </summary>
        Public Function BeginListLibraryBackgrounds(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryBackgrounds", New Object() {Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns one page of backgrounds as text.
        ''' </summary>
        Public Function EndListLibraryBackgrounds(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Has the filters of ListLibraryBackgrounds minus PageNumber, sorting and ListFormat.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryBackgroundsPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListLibraryBackgroundsPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Six values. Positions 0 to 4 are the same as in ListLibraryBackgrounds.
            Dim results() As Object = Me.Invoke("ListLibraryBackgroundsPageCount", New Object() {Username, Password, ProductType, SearchText, PageSize, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same six arguments as ListLibraryBackgroundsPageCount, then callback and asyncState.
        ''' </summary>
        Public Function BeginListLibraryBackgroundsPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryBackgroundsPageCount", New Object() {Username, Password, ProductType, SearchText, PageSize, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the background page count as text.
        ''' </summary>
        Public Function EndListLibraryBackgroundsPageCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ListLibraryMailPacks has the same parameters as ListLibraryBackgrounds, in the same
        ''' order, under a different SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryMailPacks", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListLibraryMailPacks(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Ten values in the same positions as ListLibraryBackgrounds. The operation name
            ' string is the only difference in the call.
            Dim results() As Object = Me.Invoke("ListLibraryMailPacks", New Object() {Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same ten arguments as ListLibraryMailPacks, then callback and asyncState.
        ''' </summary>
        Public Function BeginListLibraryMailPacks(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryMailPacks", New Object() {Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns one page of mail packs as text.
        ''' </summary>
        Public Function EndListLibraryMailPacks(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Has the filters of ListLibraryMailPacks minus PageNumber, sorting and ListFormat.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryMailPacksPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListLibraryMailPacksPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Six values, matching ListLibraryBackgroundsPageCount position for position.
            Dim results() As Object = Me.Invoke("ListLibraryMailPacksPageCount", New Object() {Username, Password, ProductType, SearchText, PageSize, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same six arguments as ListLibraryMailPacksPageCount, then callback and asyncState.
        ''' </summary>
        Public Function BeginListLibraryMailPacksPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryMailPacksPageCount", New Object() {Username, Password, ProductType, SearchText, PageSize, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the mail pack page count as text.
        ''' </summary>
        Public Function EndListLibraryMailPacksPageCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ListLibraryMailingLists has no ProductType, unlike the other library listings. An array
        ''' copied from them would be one place out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryMailingLists", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListLibraryMailingLists(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Nine values. SearchText at 2 and PageSize at 3 each sit one place earlier than in
            ' the other library listings.
            Dim results() As Object = Me.Invoke("ListLibraryMailingLists", New Object() {Username, Password, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same nine arguments as ListLibraryMailingLists, then callback and asyncState.
        ''' </summary>
        Public Function BeginListLibraryMailingLists(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryMailingLists", New Object() {Username, Password, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns one page of library lists as text.
        ''' </summary>
        Public Function EndListLibraryMailingLists(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Has the filters of ListLibraryMailingLists minus PageNumber, sorting and ListFormat, and
        ''' also no ProductType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryMailingListsPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListLibraryMailingListsPageCount(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Five values: SearchText at 2, PageSize at 3 and ReturnFormat at 4.
            Dim results() As Object = Me.Invoke("ListLibraryMailingListsPageCount", New Object() {Username, Password, SearchText, PageSize, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same five arguments as ListLibraryMailingListsPageCount, then callback and asyncState.
        ''' </summary>
        Public Function BeginListLibraryMailingListsPageCount(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryMailingListsPageCount", New Object() {Username, Password, SearchText, PageSize, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the list page count as text.
        ''' </summary>
        Public Function EndListLibraryMailingListsPageCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ListMailingFilterCategories is scoped to one mailing by MailingGUID. ListFormat and
        ''' FailureReturnFormat split the success and failure layouts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailingFilterCategories", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListMailingFilterCategories(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Five values. ListFormat at 3 shapes a successful list and FailureReturnFormat at 4
            ' shapes an error.
            Dim results() As Object = Me.Invoke("ListMailingFilterCategories", New Object() {Username, Password, MailingGUID, ListFormat, FailureReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same five arguments as ListMailingFilterCategories, then callback and asyncState.
        ''' </summary>
        Public Function BeginListMailingFilterCategories(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListMailingFilterCategories", New Object() {Username, Password, MailingGUID, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the category list text for the mailing.
        ''' </summary>
        Public Function EndListMailingFilterCategories(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ListMailingFiltersForCategory adds CategoryName to the arguments of
        ''' ListMailingFilterCategories. AddMailingFilter takes the same MailingGUID and
        ''' CategoryName pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailingFiltersForCategory", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListMailingFiltersForCategory(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Six values. CategoryName at 3 pushes the two format arguments to 4 and 5.
            Dim results() As Object = Me.Invoke("ListMailingFiltersForCategory", New Object() {Username, Password, MailingGUID, CategoryName, ListFormat, FailureReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same six arguments as ListMailingFiltersForCategory, then callback and asyncState.
        ''' </summary>
        Public Function BeginListMailingFiltersForCategory(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListMailingFiltersForCategory", New Object() {Username, Password, MailingGUID, CategoryName, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the filter list text for one category.
        ''' </summary>
        Public Function EndListMailingFiltersForCategory(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ListTemplateVariables is selected by TemplateGUID alone, with no MailingGUID.
        ''' RequiresEntryOnly is always sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListTemplateVariables", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListTemplateVariables(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal RequiresEntryOnly As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Six values: TemplateGUID at 2 and the RequiresEntryOnly Boolean at 3, ahead of the
            ' two formats.
            Dim results() As Object = Me.Invoke("ListTemplateVariables", New Object() {Username, Password, TemplateGUID, RequiresEntryOnly, ListFormat, FailureReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same six arguments as ListTemplateVariables, then callback and asyncState.
        ''' </summary>
        Public Function BeginListTemplateVariables(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal RequiresEntryOnly As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListTemplateVariables", New Object() {Username, Password, TemplateGUID, RequiresEntryOnly, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the variable list text for the template.
        ''' </summary>
        Public Function EndListTemplateVariables(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ListMailingVariableValues takes MailingGUID, TemplateGUID and VariableName. These are
        ''' the same three identifiers passed to SetTemplateVariableValue.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailingVariableValues", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListMailingVariableValues(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Seven values: MailingGUID at 2, TemplateGUID at 3 and VariableName at 4.
            Dim results() As Object = Me.Invoke("ListMailingVariableValues", New Object() {Username, Password, MailingGUID, TemplateGUID, VariableName, ListFormat, FailureReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same seven arguments as ListMailingVariableValues. The two Guids keep the same order.
        ''' </summary>
        Public Function BeginListMailingVariableValues(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListMailingVariableValues", New Object() {Username, Password, MailingGUID, TemplateGUID, VariableName, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the variable values text.
        ''' </summary>
        Public Function EndListMailingVariableValues(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ListProductTypes takes only credentials and formats.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListProductTypes", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListProductTypes(ByVal Username As String, ByVal Password As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Four values. No mailing, product or filter is sent, only credentials and the two
            ' formats.
            Dim results() As Object = Me.Invoke("ListProductTypes", New Object() {Username, Password, ListFormat, FailureReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same four arguments as ListProductTypes, then callback and asyncState.
        ''' </summary>
        Public Function BeginListProductTypes(ByVal Username As String, ByVal Password As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListProductTypes", New Object() {Username, Password, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the product type list as text.
        ''' </summary>
        Public Function EndListProductTypes(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ListDocumentTypes narrows the list by ProductType. DocumentType values are sent as text
        ''' by several upload and estimate operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListDocumentTypes", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ListDocumentTypes(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Five values, with ProductType at index 2 as free text.
            Dim results() As Object = Me.Invoke("ListDocumentTypes", New Object() {Username, Password, ProductType, ListFormat, FailureReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same five arguments as ListDocumentTypes, then callback and asyncState.
        ''' </summary>
        Public Function BeginListDocumentTypes(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListDocumentTypes", New Object() {Username, Password, ProductType, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the document type list as text.
        ''' </summary>
        Public Function EndListDocumentTypes(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' CreateAccount carries two credential pairs. Username and Password are the caller's, as
        ''' in every operation. LoginUserID and LoginUserIDPassword belong to the login being
        ''' created. Swapping them in this array sends the caller's password under the new login's
        ''' element. AllowWebServiceAccess is always sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CreateAccount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateAccount(ByVal Username As String, ByVal Password As String, ByVal AccountName As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal ReferredBy As String, ByVal HowDidYouFindUs As String, ByVal ReturnFormat As String) As String
            ' Sixteen values: the caller's credentials at 0 and 1, AccountName at 2, the new
            ' login's LoginUserID and LoginUserIDPassword at 3 and 4, and AllowWebServiceAccess at
            ' 12.
            Dim results() As Object = Me.Invoke("CreateAccount", New Object() {Username, Password, AccountName, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, ReferredBy, HowDidYouFindUs, ReturnFormat})
            ' The reply text reports on the new account in the ReturnFormat layout. Nothing here
            ' checks it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same sixteen arguments as CreateAccount. The two credential pairs keep their positions,
        ''' 0 and 1 for the caller and 3 and 4 for the new login.
        ''' </summary>
        Public Function BeginCreateAccount(ByVal Username As String, ByVal Password As String, ByVal AccountName As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal ReferredBy As String, ByVal HowDidYouFindUs As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CreateAccount", New Object() {Username, Password, AccountName, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, ReferredBy, HowDidYouFindUs, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the account creation reply.
        ''' </summary>
        Public Function EndCreateAccount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddUser: 19 values with six Booleans: AllowWebServiceAccess, AccountDataAdministrator,
        ''' ApprovingAdministrator, CanSpendCredit, DefaultMailingsToAdvanceMode and
        ''' DoNotSendEmails. Each is always sent as true or false, so the request states every
        ''' permission explicitly. As in CreateAccount, the caller's credentials come first and the
        ''' new login's follow.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddUser", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddUser(ByVal Username As String, ByVal Password As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal AccountDataAdministrator As Boolean, ByVal ApprovingAdministrator As Boolean, ByVal CanSpendCredit As Boolean, ByVal AccountRole As String, ByVal DefaultMailingsToAdvanceMode As Boolean, ByVal DoNotSendEmails As Boolean, ByVal ReturnFormat As String) As String
            ' Nineteen values: the new login's pair at 2 and 3, the four permission Booleans at 11
            ' to 14, AccountRole as a String at 15, and the last two Booleans at 16 and 17. A
            ' Boolean swapped with a neighbour compiles and grants the wrong permission.
            Dim results() As Object = Me.Invoke("AddUser", New Object() {Username, Password, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, AccountDataAdministrator, ApprovingAdministrator, CanSpendCredit, AccountRole, DefaultMailingsToAdvanceMode, DoNotSendEmails, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same nineteen arguments as AddUser. Every Boolean is boxed, so the permissions sent are
        ''' those held at the moment of this call.
        ''' </summary>
        Public Function BeginAddUser(ByVal Username As String, ByVal Password As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal AccountDataAdministrator As Boolean, ByVal ApprovingAdministrator As Boolean, ByVal CanSpendCredit As Boolean, ByVal AccountRole As String, ByVal DefaultMailingsToAdvanceMode As Boolean, ByVal DoNotSendEmails As Boolean, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddUser", New Object() {Username, Password, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, AccountDataAdministrator, ApprovingAdministrator, CanSpendCredit, AccountRole, DefaultMailingsToAdvanceMode, DoNotSendEmails, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for the added user.
        ''' </summary>
        Public Function EndAddUser(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddUserOrganisationStructureLink names the target user by LinkUserName, which is
        ''' separate from the Username that authenticates the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddUserOrganisationStructureLink", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddUserOrganisationStructureLink(ByVal Username As String, ByVal Password As String, ByVal LinkUserName As String, ByVal OrganisationStructureLevel As String, ByVal OrganisationStructureValue As String, ByVal ReturnFormat As String) As String
            ' Six values: LinkUserName at 2, OrganisationStructureLevel at 3 and
            ' OrganisationStructureValue at 4, all Strings, so any swap compiles.
            Dim results() As Object = Me.Invoke("AddUserOrganisationStructureLink", New Object() {Username, Password, LinkUserName, OrganisationStructureLevel, OrganisationStructureValue, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same six arguments as AddUserOrganisationStructureLink, then callback and asyncState.
        ''' </summary>
        Public Function BeginAddUserOrganisationStructureLink(ByVal Username As String, ByVal Password As String, ByVal LinkUserName As String, ByVal OrganisationStructureLevel As String, ByVal OrganisationStructureValue As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddUserOrganisationStructureLink", New Object() {Username, Password, LinkUserName, OrganisationStructureLevel, OrganisationStructureValue, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for the structure link.
        ''' </summary>
        Public Function EndAddUserOrganisationStructureLink(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddUserSignupData sends one header and value pair per call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddUserSignupData", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddUserSignupData(ByVal Username As String, ByVal Password As String, ByVal SignUpHeader As String, ByVal SignUpValue As String, ByVal ReturnFormat As String) As String
            ' Five values. Adding several signup entries takes one call, and one round trip, per
            ' header.
            Dim results() As Object = Me.Invoke("AddUserSignupData", New Object() {Username, Password, SignUpHeader, SignUpValue, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same five arguments as AddUserSignupData, then callback and asyncState.
        ''' </summary>
        Public Function BeginAddUserSignupData(ByVal Username As String, ByVal Password As String, ByVal SignUpHeader As String, ByVal SignUpValue As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddUserSignupData", New Object() {Username, Password, SignUpHeader, SignUpValue, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for one signup entry.
        ''' </summary>
        Public Function EndAddUserSignupData(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddMailingListFileToLibrary calls its format argument FileType, where the other list
        ''' uploads use DataFormat. In the wrapped message the element is named after the parameter,
        ''' so the two names are not interchangeable. MailingListData is a Byte() sent as base64.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFileToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal MailingListData() As Byte, ByVal FileType As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' Twelve values: MailingListName at 2, FileName at 3, MailingListData at 4 as base64
            ' and FileType at 5. The element written for index 5 is named FileType, not
            ' DataFormat.
            Dim results() As Object = Me.Invoke("AddMailingListFileToLibrary", New Object() {Username, Password, MailingListName, FileName, MailingListData, FileType, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' MailingListData at index 4 is held by reference until the request is written, so the
        ''' buffer should stay unchanged until then.
        ''' </summary>
        Public Function BeginAddMailingListFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal FileName As String, ByVal MailingListData() As Byte, ByVal FileType As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListFileToLibrary", New Object() {Username, Password, MailingListName, FileName, MailingListData, FileType, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for the list stored in the library.
        ''' </summary>
        Public Function EndAddMailingListFileToLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddMailingListStringToLibrary sends the list as text and names it by MailingListName.
        ''' Its mapping arguments are in the same order as AddMailingListString.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListStringToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListStringToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' Eleven values. MailingListName at 2 and MailingListData at 3 are both Strings, so a
            ' swap compiles and uploads the name as the list.
            Dim results() As Object = Me.Invoke("AddMailingListStringToLibrary", New Object() {Username, Password, MailingListName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same eleven arguments as AddMailingListStringToLibrary, then callback and asyncState.
        ''' </summary>
        Public Function BeginAddMailingListStringToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListStringToLibrary", New Object() {Username, Password, MailingListName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for the text list stored in the library.
        ''' </summary>
        Public Function EndAddMailingListStringToLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddTemplateFileToLibrary has the 20 template arguments of AddTemplateFile without
        ''' MailingGUID. FileData is base64. ProtectedAreaPassword and EncryptionPassword travel as
        ''' ordinary body elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFileToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal TemplateName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String) As String
            ' Twenty values. Every entry after Password sits one place earlier than in
            ' AddTemplateFile: FileData at 4 instead of 5, and Copies at 15 instead of 16.
            Dim results() As Object = Me.Invoke("AddTemplateFileToLibrary", New Object() {Username, Password, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same twenty arguments as AddTemplateFileToLibrary. FileData is held by reference at
        ''' index 4.
        ''' </summary>
        Public Function BeginAddTemplateFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal TemplateName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateFileToLibrary", New Object() {Username, Password, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This blocks until the library template upload completes, then returns its text.
        ''' </summary>
        Public Function EndAddTemplateFileToLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddBackgroundFileToLibrary puts DocumentType before FileName. AddTemplateBackgroundFile
        ''' has no DocumentType, so their arrays differ in shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddBackgroundFileToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddBackgroundFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal BackgroundName As String, ByVal DocumentType As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String) As String
            ' Eight values: BackgroundName at 2, DocumentType at 3, FileName at 4 and FileData at
            ' 5 as base64.
            Dim results() As Object = Me.Invoke("AddBackgroundFileToLibrary", New Object() {Username, Password, BackgroundName, DocumentType, FileName, FileData, EncryptionPassword, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same eight arguments as AddBackgroundFileToLibrary, then callback and asyncState.
        ''' </summary>
        Public Function BeginAddBackgroundFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal BackgroundName As String, ByVal DocumentType As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddBackgroundFileToLibrary", New Object() {Username, Password, BackgroundName, DocumentType, FileName, FileData, EncryptionPassword, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for the background stored in the library.
        ''' </summary>
        Public Function EndAddBackgroundFileToLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddMailPackToLibrary creates a named pack with no content. AddTemplateToLibraryMailPack
        ''' adds templates to it by name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailPackToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailPackToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal DocumentType As String, ByVal ReturnFormat As String) As String
            ' Five values. MailPackName at index 2 is the name that AddTemplateToLibraryMailPack
            ' later has to repeat exactly.
            Dim results() As Object = Me.Invoke("AddMailPackToLibrary", New Object() {Username, Password, MailPackName, DocumentType, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same five arguments as AddMailPackToLibrary, then callback and asyncState.
        ''' </summary>
        Public Function BeginAddMailPackToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal DocumentType As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailPackToLibrary", New Object() {Username, Password, MailPackName, DocumentType, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for the new library pack.
        ''' </summary>
        Public Function EndAddMailPackToLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddTemplateToLibraryMailPack links two library items purely by their names. No GUID is
        ''' involved.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateToLibraryMailPack", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateToLibraryMailPack(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal TemplateName As String, ByVal ReturnFormat As String) As String
            ' Five values. MailPackName at 2 and TemplateName at 3 are both Strings, so swapping
            ' them compiles.
            Dim results() As Object = Me.Invoke("AddTemplateToLibraryMailPack", New Object() {Username, Password, MailPackName, TemplateName, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same five arguments as AddTemplateToLibraryMailPack, then callback and asyncState.
        ''' </summary>
        Public Function BeginAddTemplateToLibraryMailPack(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal TemplateName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateToLibraryMailPack", New Object() {Username, Password, MailPackName, TemplateName, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for linking the template to the pack.
        ''' </summary>
        Public Function EndAddTemplateToLibraryMailPack(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddMailingListStringForAddressCount takes no MailingGUID or list name. The mapping
        ''' arguments follow the order used by the other list uploads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListStringForAddressCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListStringForAddressCount(ByVal Username As String, ByVal Password As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' Ten values: MailingListData at 2, DataFormat at 3, HasHeaders at 4, and the mapping
            ' Strings at 5 to 8.
            Dim results() As Object = Me.Invoke("AddMailingListStringForAddressCount", New Object() {Username, Password, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same ten arguments as AddMailingListStringForAddressCount, then callback and asyncState.
        ''' </summary>
        Public Function BeginAddMailingListStringForAddressCount(ByVal Username As String, ByVal Password As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListStringForAddressCount", New Object() {Username, Password, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply text. Any identifier later passed to PollMailingListAddressCounts
        ''' has to be read from it.
        ''' </summary>
        Public Function EndAddMailingListStringForAddressCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddMailingListFileForAddressCount is the base64 file form of
        ''' AddMailingListStringForAddressCount and adds FileName before the data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFileForAddressCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListFileForAddressCount(ByVal Username As String, ByVal Password As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal MailingListData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' Eleven values. FileName at 2 pushes MailingListData to 3, and each later argument
            ' one place further than in AddMailingListStringForAddressCount.
            Dim results() As Object = Me.Invoke("AddMailingListFileForAddressCount", New Object() {Username, Password, FileName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same eleven arguments as AddMailingListFileForAddressCount. MailingListData is held by
        ''' reference until written.
        ''' </summary>
        Public Function BeginAddMailingListFileForAddressCount(ByVal Username As String, ByVal Password As String, ByVal FileName As String, ByVal MailingListData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListFileForAddressCount", New Object() {Username, Password, FileName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply for the counted list file.
        ''' </summary>
        Public Function EndAddMailingListFileForAddressCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' PollMailingListAddressCounts takes MailingListGUID, a different identifier from the
        ''' MailingGUID used elsewhere. Each poll is a full SOAP round trip, so a polling loop pays
        ''' that cost every time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/PollMailingListAddressCounts", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PollMailingListAddressCounts(ByVal Username As String, ByVal Password As String, ByVal MailingListGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values. MailingListGUID at 2 is a Guid like MailingGUID, so passing a
            ' MailingGUID here compiles and is sent unchanged.
            Dim results() As Object = Me.Invoke("PollMailingListAddressCounts", New Object() {Username, Password, MailingListGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same four arguments as PollMailingListAddressCounts. Starting a poll this way does not
        ''' block, but each poll is still a full request.
        ''' </summary>
        Public Function BeginPollMailingListAddressCounts(ByVal Username As String, ByVal Password As String, ByVal MailingListGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PollMailingListAddressCounts", New Object() {Username, Password, MailingListGUID, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the counts text of one poll.
        ''' </summary>
        Public Function EndPollMailingListAddressCounts(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' GetMailingPriceEstimate prices an existing mailing from TotalSides. TotalSides is an
        ''' Integer and always sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingPriceEstimate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMailingPriceEstimate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TotalSides As Integer, ByVal ReturnFormat As String) As String
            ' Five values. TotalSides at index 3 is boxed as an Int32 and sent as given, zero
            ' included.
            Dim results() As Object = Me.Invoke("GetMailingPriceEstimate", New Object() {Username, Password, MailingGUID, TotalSides, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same five arguments as GetMailingPriceEstimate, then callback and asyncState.
        ''' </summary>
        Public Function BeginGetMailingPriceEstimate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TotalSides As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMailingPriceEstimate", New Object() {Username, Password, MailingGUID, TotalSides, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the estimate as text. Any amount in it has to be parsed by the caller.
        ''' </summary>
        Public Function EndGetMailingPriceEstimate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' GetPriceEstimate needs no mailing. StandardAddressCount, SurchargeAddressCount,
        ''' WesternEuropeAddressCount and RestOfTheWorldAddressCount are separate Integers, so
        ''' counts of 1,000, 50, 10 and 5 go as four elements, not as a total of 1,065. Copies and
        ''' TotalSides are always sent as well.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetPriceEstimate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPriceEstimate(ByVal Username As String, ByVal Password As String, ByVal DocumentType As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal EnvelopeGroup As String, ByVal Copies As Integer, ByVal TotalSides As Integer, ByVal StandardAddressCount As Integer, ByVal SurchargeAddressCount As Integer, ByVal WesternEuropeAddressCount As Integer, ByVal RestOfTheWorldAddressCount As Integer, ByVal ReturnFormat As String) As String
            ' Sixteen values: IsMono and IsDuplex at 3 and 4, Copies at 9, TotalSides at 10, and
            ' the four address counts at 11 to 14.
            Dim results() As Object = Me.Invoke("GetPriceEstimate", New Object() {Username, Password, DocumentType, IsMono, IsDuplex, DeliveryType, DiscountCode, MinEnvelopeSize, EnvelopeGroup, Copies, TotalSides, StandardAddressCount, SurchargeAddressCount, WesternEuropeAddressCount, RestOfTheWorldAddressCount, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same sixteen arguments as GetPriceEstimate. The four counts keep positions 11 to 14.
        ''' </summary>
        Public Function BeginGetPriceEstimate(ByVal Username As String, ByVal Password As String, ByVal DocumentType As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal EnvelopeGroup As String, ByVal Copies As Integer, ByVal TotalSides As Integer, ByVal StandardAddressCount As Integer, ByVal SurchargeAddressCount As Integer, ByVal WesternEuropeAddressCount As Integer, ByVal RestOfTheWorldAddressCount As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPriceEstimate", New Object() {Username, Password, DocumentType, IsMono, IsDuplex, DeliveryType, DiscountCode, MinEnvelopeSize, EnvelopeGroup, Copies, TotalSides, StandardAddressCount, SurchargeAddressCount, WesternEuropeAddressCount, RestOfTheWorldAddressCount, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the price estimate text.
        ''' </summary>
        Public Function EndGetPriceEstimate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' GetMailPackZip returns the zip as bytes decoded from base64. FailureReturnFormat is used
        ''' because success is binary.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailPackZip", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMailPackZip(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four values. The reply is decoded into the returned array, so writing it to a file
            ' needs no further conversion.
            Dim results() As Object = Me.Invoke("GetMailPackZip", New Object() {Username, Password, MailingGUID, FailureReturnFormat})
            ' This returns Nothing when the reply lacks a return element, so check before writing
            ' the bytes.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Same four arguments as GetMailPackZip, then callback and asyncState.
        ''' </summary>
        Public Function BeginGetMailPackZip(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMailPackZip", New Object() {Username, Password, MailingGUID, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the mail pack zip as raw bytes.
        ''' </summary>
        Public Function EndGetMailPackZip(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' GetMailingListZip has the same arguments as GetMailPackZip under a different SOAPAction.
        ''' Both return raw bytes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingListZip", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMailingListZip(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four values, in the same positions as GetMailPackZip. Only the name string and
            ' SOAPAction differ.
            Dim results() As Object = Me.Invoke("GetMailingListZip", New Object() {Username, Password, MailingGUID, FailureReturnFormat})
            ' A Nothing reply gives a Nothing array here too.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Same four arguments as GetMailingListZip, then callback and asyncState.
        ''' </summary>
        Public Function BeginGetMailingListZip(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMailingListZip", New Object() {Username, Password, MailingGUID, FailureReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the list zip as raw bytes.
        ''' </summary>
        Public Function EndGetMailingListZip(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' ExtendedCall: one SOAPAction carries any operation named in MethodName. Its arguments go
        ''' in the Properties array, which the class-level XmlInclude registers with the serializer.
        ''' A misspelt MethodName is not caught at compile time, unlike a call to a typed wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ExtendedCall", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtendedCall(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal Properties() As ExtendedProperty, ByVal ReturnFormat As String) As String
            ' Five values. Properties at index 3 goes in as one entry, the array reference itself,
            ' and MethodName at 2 is only a value in the body.
            Dim results() As Object = Me.Invoke("ExtendedCall", New Object() {Username, Password, MethodName, Properties, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Properties is passed as the array reference itself. Changing its elements after this
        ''' call and before the request is written can change what is sent. Build a new array for
        ''' each call.
        ''' </summary>
        Public Function BeginExtendedCall(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal Properties() As ExtendedProperty, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Whatever name MethodName holds, the SOAPAction header stays ExtendedCall, because
            ' BeginInvoke reads it from the attributes of ExtendedCall.
            Return Me.BeginInvoke("ExtendedCall", New Object() {Username, Password, MethodName, Properties, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the reply text of the extended call in the ReturnFormat layout.
        ''' </summary>
        Public Function EndExtendedCall(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' ExtendedCallDefinition takes the same MethodName as ExtendedCall but no Properties. It
        ''' can be called before ExtendedCall to read what that method expects, in the layout given
        ''' by ReturnFormat.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ExtendedCallDefinition", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtendedCallDefinition(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal ReturnFormat As String) As String
            ' Four values. Passing the same MethodName here as to ExtendedCall returns the
            ' description to match before the Properties array is built.
            Dim results() As Object = Me.Invoke("ExtendedCallDefinition", New Object() {Username, Password, MethodName, ReturnFormat})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same four arguments as ExtendedCallDefinition, then callback and asyncState.
        ''' </summary>
        Public Function BeginExtendedCallDefinition(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExtendedCallDefinition", New Object() {Username, Password, MethodName, ReturnFormat}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This returns the definition text for the named method.
        ''' </summary>
        Public Function EndExtendedCallDefinition(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
    End Class
    
End Namespace
