' Sends each operation of a remote SOAP service as one document/literal, wrapped request over HTTP
' to the address in Url and returns the reply. Each operation has three methods: a blocking one
' over the inherited Invoke, a Begin one over BeginInvoke, and an End one over EndInvoke that
' casts the first reply element to String or Byte(). All three pass the blocking method's name, so
' that method's attributes shape the XML for all of them, and each object array must follow its
' parameter order. The class keeps no state beyond inherited settings such as Url and Timeout.
' Username and Password lead every request body.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace live.com.cfhdocmail.www

    ''' <summary>
    ''' The binding attribute ties the class to the service's SOAP binding name and namespace. The
    ''' XmlInclude entry registers the ExtendedProperty array type with the XML serializer that
    ''' builds the requests. DebuggerStepThrough makes the debugger step over these members, and the
    ''' designer category keeps the class in code view. No method here returns a Guid. The
    ''' MailingGUID, TemplateGUID and MailingListGUID arguments that most calls need must therefore
    ''' be built by the caller, for example with Guid.Parse on text it already holds.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Web.Services.WebServiceBindingAttribute(Name:="DMWSSoap", [Namespace]:="https://www.cfhdocmail.com/LiveAutoAPI/"),
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExtendedProperty())) _
    > Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Builds a client pointed at one fixed address. Assigning Url afterwards redirects every
        ''' later call from this instance, because the inherited Invoke reads Url each time it sends
        ''' a request.
        ''' </summary>
        Public Sub New()
            ' Runs the inherited setup first, which leaves Timeout, credentials and proxy at their
            ' defaults before the address below is assigned.
            MyBase.New()
            ' No method names the address itself. Changing environments therefore means setting
            ' Url on the instance rather than editing any operation.
            Me.Url = "https://www.cfhdocmail.com/LiveAPI2/DMWS.asmx"
        End Sub

        ''' <summary>
        ''' Uploads the byte array named ZipFile in a single request. The attribute fixes the
        ''' SOAPAction header and the wrapper element's namespace. The base64Binary marking makes
        ''' the serializer write the bytes as Base64 text, so 3 bytes become 4 characters and a 3 MB
        ''' archive becomes about 4 MB of XML. That whole body must be sent before the inherited
        ''' Timeout, 100 seconds by default, runs out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CreateFileMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function CreateFileMailing(ByVal Username As String, ByVal Password As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal ZipFile() As Byte, ByVal ReturnFormat As String) As String
            ' Invoke finds this method's metadata by the name string and writes the four values,
            ' by position, as child elements of the request wrapper. It then posts the request and
            ' blocks until the reply is parsed. A SOAP fault surfaces as SoapException and a
            ' transport failure as WebException.
            Dim results() As Object = Me.Invoke("CreateFileMailing", New Object() {Username, Password, ZipFile, ReturnFormat})
            ' Invoke returns the reply's values in an array whose first slot holds the method
            ' result. CType leaves Nothing as Nothing, so an absent result reaches the caller as
            ' Nothing, not as an empty string.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Starts the same exchange without blocking and returns at once. The callback runs when
        ''' the reply arrives, and asyncState comes back through the returned IAsyncResult. ZipFile
        ''' has no base64Binary marking here, yet it is still sent as Base64, because BeginInvoke
        ''' takes its XML mapping from the synchronous method of the same name.
        ''' </summary>
        Public Function BeginCreateFileMailing(ByVal Username As String, ByVal Password As String, ByVal ZipFile() As Byte, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must follow CreateFileMailing's parameter order. BeginInvoke receives
            ' callback and asyncState separately and never serializes them.
            Return Me.BeginInvoke("CreateFileMailing", New Object() {Username, Password, ZipFile, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult from BeginCreateFileMailing. EndInvoke waits if the call
        ''' is still running, and any fault or transport error is rethrown here rather than in the
        ''' Begin call.
        ''' </summary>
        Public Function EndCreateFileMailing(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The result is decoded according to the operation that started the call. Passing in a
            ' result begun by one of the Byte()-returning operations would make this String cast
            ' throw InvalidCastException.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Creates a mailing from 17 scalar values and returns the service's reply text. IsMono,
        ''' IsDuplex, CourierDeliveryToSelf and DespatchASAP are Booleans, so each is always sent as
        ''' true or false and cannot be left out. DespatchDate is also a value type, so passing
        ''' Nothing sends 0001-01-01 at midnight rather than omitting the element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CreateMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function CreateMailing(ByVal Username As String, ByVal Password As String, ByVal CustomerApplication As String, ByVal ProductType As String, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal CourierDeliveryToSelf As Boolean, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String) As String
            ' The 17 values follow declaration order, with DespatchDate in twelfth place. Swapping
            ' two adjacent String arguments in this array would still compile, but each value
            ' would then go out under the other's element name.
            Dim results() As Object = Me.Invoke("CreateMailing", New Object() {Username, Password, CustomerApplication, ProductType, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, CourierDeliveryToSelf, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' The parameters before callback mirror CreateMailing exactly. Any parameter added to
        ''' CreateMailing must be added here too, and in the same position in both object arrays.
        ''' </summary>
        Public Function BeginCreateMailing(ByVal Username As String, ByVal Password As String, ByVal CustomerApplication As String, ByVal ProductType As String, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal CourierDeliveryToSelf As Boolean, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The DespatchDate value is written with its time of day as well as its date, so a
            ' caller wanting only a day must supply a midnight time itself.
            Return Me.BeginInvoke("CreateMailing", New Object() {Username, Password, CustomerApplication, ProductType, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, CourierDeliveryToSelf, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Yields the same text the blocking CreateMailing would return, for the call that
        ''' BeginCreateMailing started.
        ''' </summary>
        Public Function EndCreateMailing(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Attaches one category and value pair to the mailing named by MailingGUID. The Guid is
        ''' written as its hyphenated text form. Nothing on this side checks CategoryName or
        ''' FilterValue, so a rejected pair shows up only in the returned text or as a
        ''' SoapException.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingFilter", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddMailingFilter(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal FilterValue As String, ByVal ReturnFormat As String) As String
            ' Six values: the two credentials, the Guid, the two filter strings and ReturnFormat,
            ' in that order.
            Dim results() As Object = Me.Invoke("AddMailingFilter", New Object() {Username, Password, MailingGUID, CategoryName, FilterValue, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' The asynchronous form keeps the same six-value layout. Only the two trailing arguments
        ''' are extra, and they stay on the client.
        ''' </summary>
        Public Function BeginAddMailingFilter(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal FilterValue As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingFilter", New Object() {Username, Password, MailingGUID, CategoryName, FilterValue, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks until the filter call completes, then returns its reply string or rethrows its
        ''' error.
        ''' </summary>
        Public Function EndAddMailingFilter(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Sends one postal address for the mailing as six numbered lines plus name and company
        ''' fields. The first nine positions match AddAddress. After Address6 the two differ:
        ''' AddAddress inserts UseForProof there, so values copied from one call to the other must
        ''' be shifted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDeliveryAddress", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddDeliveryAddress(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal ReturnFormat As String) As String
            ' 16 values in all. Address1 through Address6 fill positions four to nine, and the six
            ' name and company strings follow before ReturnFormat.
            Dim results() As Object = Me.Invoke("AddDeliveryAddress", New Object() {Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' The parameter list repeats AddDeliveryAddress's so that the request built here matches
        ''' the blocking version field for field.
        ''' </summary>
        Public Function BeginAddDeliveryAddress(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddDeliveryAddress", New Object() {Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply string for the address that BeginAddDeliveryAddress submitted.
        ''' </summary>
        Public Function EndAddDeliveryAddress(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Takes CreateMailing's option set minus CustomerApplication, ProductType and
        ''' CourierDeliveryToSelf, plus the MailingGUID to change, for 15 values. The Booleans and
        ''' DespatchDate cannot be omitted, so a caller changing one option still has to pass an
        ''' explicit value for each of the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/UpdateMailingOptions", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function UpdateMailingOptions(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String) As String
            ' MailingGUID takes third place here, where CreateMailing has CustomerApplication.
            ' Arrays copied from CreateMailing must be rebuilt, not just trimmed.
            Dim results() As Object = Me.Invoke("UpdateMailingOptions", New Object() {Username, Password, MailingGUID, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Mirrors UpdateMailingOptions position for position. A mismatch would send values under
        ''' the wrong element names, because BeginInvoke maps by index.
        ''' </summary>
        Public Function BeginUpdateMailingOptions(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateMailingOptions", New Object() {Username, Password, MailingGUID, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for the options update begun asynchronously and returns its reply text.
        ''' </summary>
        Public Function EndUpdateMailingOptions(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Uploads a document file into an existing mailing together with 17 layout and handling
        ''' settings, 21 values in all. FileData is sent as Base64 text. Copies and Instances are
        ''' Integers, and CanBeginOnBack, NextTemplateCanBeginOnBack, BleedSupplied,
        ''' AddressedDocument and CycleInstancesOnCopies are Booleans, so passing Nothing for any of
        ''' them sends 0 or false rather than leaving it out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddTemplateFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String) As String
            ' FileData is the sixth element. The two password strings follow BackgroundName and
            ' the two back-page flags, and they go out as ordinary body elements like every other
            ' string.
            Dim results() As Object = Me.Invoke("AddTemplateFile", New Object() {Username, Password, MailingGUID, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat})
            ' The returned text is whatever the service wrote for ReturnFormat. No parsing happens
            ' here.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same 21-value layout as AddTemplateFile. The missing base64Binary marking on FileData
        ''' does not matter, since the synchronous method's attributes drive the encoding.
        ''' </summary>
        Public Function BeginAddTemplateFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateFile", New Object() {Username, Password, MailingGUID, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Ends the asynchronous template upload. A large file that hit the Timeout surfaces here
        ''' as a WebException.
        ''' </summary>
        Public Function EndAddTemplateFile(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Adds a background file to a template that already sits in the mailing, so it takes
        ''' MailingGUID and then TemplateGUID. The two share a type, so swapping them compiles
        ''' without warning and sends each Guid under the other's name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateBackgroundFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddTemplateBackgroundFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String) As String
            ' Nine values. FileData comes seventh, after BackgroundName and FileName, with
            ' EncryptionPassword and ReturnFormat after it.
            Dim results() As Object = Me.Invoke("AddTemplateBackgroundFile", New Object() {Username, Password, MailingGUID, TemplateGUID, BackgroundName, FileName, FileData, EncryptionPassword, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Argument order matches AddTemplateBackgroundFile, which is the order BeginInvoke relies
        ''' on.
        ''' </summary>
        Public Function BeginAddTemplateBackgroundFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateBackgroundFile", New Object() {Username, Password, MailingGUID, TemplateGUID, BackgroundName, FileName, FileData, EncryptionPassword, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the background upload once BeginAddTemplateBackgroundFile's
        ''' request has finished.
        ''' </summary>
        Public Function EndAddTemplateBackgroundFile(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Adds a template to the mailing by name rather than by uploading bytes, so the request
        ''' stays small. Copies is an Integer and is always sent, with 0 when the caller passes
        ''' Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFromLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddTemplateFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String) As String
            ' Six values: credentials, MailingGUID, TemplateName, Copies and ReturnFormat.
            Dim results() As Object = Me.Invoke("AddTemplateFromLibrary", New Object() {Username, Password, MailingGUID, TemplateName, Copies, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Starts the by-name template add without blocking. The callback fires when the reply
        ''' arrives.
        ''' </summary>
        Public Function BeginAddTemplateFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateFromLibrary", New Object() {Username, Password, MailingGUID, TemplateName, Copies, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the by-name template add and returns its reply text.
        ''' </summary>
        Public Function EndAddTemplateFromLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Copies a template from an earlier order, identified by OrderRef. OrderRef is a Long
        ''' written as xs:long, so a value such as 3000000000, above Integer's maximum of
        ''' 2147483647, passes through unchanged. AddMailingListFromOrder, by contrast, takes an
        ''' Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFromOrder", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddTemplateFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String) As String
            ' OrderRef comes fourth, between MailingGUID and TemplateName, giving seven values.
            Dim results() As Object = Me.Invoke("AddTemplateFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, TemplateName, Copies, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Keeps OrderRef as Long so that the asynchronous form accepts the same range as the
        ''' blocking one.
        ''' </summary>
        Public Function BeginAddTemplateFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal TemplateName As String, ByVal Copies As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, TemplateName, Copies, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the template copied from an order.
        ''' </summary>
        Public Function EndAddTemplateFromOrder(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Adds a stored mail pack to the mailing by its name. Only five values go out, none of
        ''' them binary.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailPackFromLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddMailPackFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailPackName As String, ByVal ReturnFormat As String) As String
            ' Credentials, MailingGUID, MailPackName and ReturnFormat, in that order.
            Dim results() As Object = Me.Invoke("AddMailPackFromLibrary", New Object() {Username, Password, MailingGUID, MailPackName, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the mail pack add. asyncState is returned untouched through the
        ''' IAsyncResult.
        ''' </summary>
        Public Function BeginAddMailPackFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailPackName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailPackFromLibrary", New Object() {Username, Password, MailingGUID, MailPackName, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text once the mail pack add has completed.
        ''' </summary>
        Public Function EndAddMailPackFromLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same shape as AddMailPackFromLibrary, but the source is named by a Long OrderRef instead
        ''' of a name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailPackFromOrder", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddMailPackFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal ReturnFormat As String) As String
            ' Five values, with the Long OrderRef in fourth place.
            Dim results() As Object = Me.Invoke("AddMailPackFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Asynchronous form. The Long OrderRef is boxed into the object array just as in the
        ''' blocking call.
        ''' </summary>
        Public Function BeginAddMailPackFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Long, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailPackFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the mail pack copied from an order.
        ''' </summary>
        Public Function EndAddMailPackFromOrder(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Sends a layout description as the TemplateLayout string, not as a file. BleedSupplied,
        ''' Copies and SkipPreviewImageGeneration are value types, so they always appear in the
        ''' request. Ten values go out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDesignerTemplate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddDesignerTemplate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateLayout As String, ByVal DocumentType As String, ByVal AddressFontCode As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal SkipPreviewImageGeneration As Boolean, ByVal ReturnFormat As String) As String
            ' TemplateLayout travels as XML text content, so the serializer escapes any markup
            ' characters inside it, and the service receives them unescaped.
            Dim results() As Object = Me.Invoke("AddDesignerTemplate", New Object() {Username, Password, MailingGUID, TemplateLayout, DocumentType, AddressFontCode, BleedSupplied, Copies, SkipPreviewImageGeneration, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Mirrors AddDesignerTemplate's ten parameters in the same order.
        ''' </summary>
        Public Function BeginAddDesignerTemplate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateLayout As String, ByVal DocumentType As String, ByVal AddressFontCode As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal SkipPreviewImageGeneration As Boolean, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddDesignerTemplate", New Object() {Username, Password, MailingGUID, TemplateLayout, DocumentType, AddressFontCode, BleedSupplied, Copies, SkipPreviewImageGeneration, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the designer template request.
        ''' </summary>
        Public Function EndAddDesignerTemplate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Uploads an image for one named part of a designer layout. FileData is sent as Base64.
        ''' ImageRotation is a Double written in invariant form, so 90.5 goes out as "90.5" even
        ''' under a locale whose decimal separator is a comma.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDesignerImage", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddDesignerImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String) As String
            ' Nine values: FileData is sixth, with ImageRotation and ImageFitOption after it.
            Dim results() As Object = Me.Invoke("AddDesignerImage", New Object() {Username, Password, MailingGUID, PartDisplayName, FileName, FileData, ImageRotation, ImageFitOption, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same order as AddDesignerImage. The Base64 encoding of FileData still comes from the
        ''' blocking method's attributes.
        ''' </summary>
        Public Function BeginAddDesignerImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddDesignerImage", New Object() {Username, Password, MailingGUID, PartDisplayName, FileName, FileData, ImageRotation, ImageFitOption, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the image upload.
        ''' </summary>
        Public Function EndAddDesignerImage(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Like AddDesignerImage, but it names an image already held by the service through
        ''' ImageName instead of sending bytes, so FileName and FileData drop out and eight values
        ''' remain.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDesignerStoredImage", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddDesignerStoredImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal ImageName As String, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String) As String
            ' ImageName takes the fifth slot, which is FileName's slot in AddDesignerImage, and
            ' the Double rotation follows it.
            Dim results() As Object = Me.Invoke("AddDesignerStoredImage", New Object() {Username, Password, MailingGUID, PartDisplayName, ImageName, ImageRotation, ImageFitOption, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Asynchronous form with the same eight-value layout.
        ''' </summary>
        Public Function BeginAddDesignerStoredImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal ImageName As String, ByVal ImageRotation As Double, ByVal ImageFitOption As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddDesignerStoredImage", New Object() {Username, Password, MailingGUID, PartDisplayName, ImageName, ImageRotation, ImageFitOption, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the stored-image request.
        ''' </summary>
        Public Function EndAddDesignerStoredImage(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Places a text block in a designer part. Font size, style flags, justification and colour
        ''' all go out on every call. The colour is three separate Integer elements in red, green,
        ''' blue order, and no range check happens on this side, so any Integer reaches the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddDesignerText", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddDesignerText(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal TextContent As String, ByVal FontSize As Integer, ByVal FontName As String, ByVal Bold As Boolean, ByVal Italic As Boolean, ByVal Underline As Boolean, ByVal TextJustification As String, ByVal FontColourRed As Integer, ByVal FontColourGreen As Integer, ByVal FontColourBlue As Integer, ByVal ReturnFormat As String) As String
            ' 15 values. Bold, Italic and Underline sit between FontName and TextJustification,
            ' and the three colour Integers come just before ReturnFormat.
            Dim results() As Object = Me.Invoke("AddDesignerText", New Object() {Username, Password, MailingGUID, PartDisplayName, TextContent, FontSize, FontName, Bold, Italic, Underline, TextJustification, FontColourRed, FontColourGreen, FontColourBlue, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same 15-value order. Misplacing one of the colour Integers would silently send the wrong
        ''' channel.
        ''' </summary>
        Public Function BeginAddDesignerText(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PartDisplayName As String, ByVal TextContent As String, ByVal FontSize As Integer, ByVal FontName As String, ByVal Bold As Boolean, ByVal Italic As Boolean, ByVal Underline As Boolean, ByVal TextJustification As String, ByVal FontColourRed As Integer, ByVal FontColourGreen As Integer, ByVal FontColourBlue As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddDesignerText", New Object() {Username, Password, MailingGUID, PartDisplayName, TextContent, FontSize, FontName, Bold, Italic, Underline, TextJustification, FontColourRed, FontColourGreen, FontColourBlue, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the text placement.
        ''' </summary>
        Public Function EndAddDesignerText(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Sets one named variable on the mailing's mail pack. VariableName and VariableValue are
        ''' sent as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/SetMailPackVariableValue", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function SetMailPackVariableValue(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String) As String
            ' Six values: credentials, MailingGUID, the name, the value and ReturnFormat.
            Dim results() As Object = Me.Invoke("SetMailPackVariableValue", New Object() {Username, Password, MailingGUID, VariableName, VariableValue, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the mail pack variable assignment.
        ''' </summary>
        Public Function BeginSetMailPackVariableValue(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetMailPackVariableValue", New Object() {Username, Password, MailingGUID, VariableName, VariableValue, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text once the variable has been set.
        ''' </summary>
        Public Function EndSetMailPackVariableValue(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same as SetMailPackVariableValue, but scoped to one template, so TemplateGUID follows
        ''' MailingGUID and seven values go out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/SetTemplateVariableValue", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function SetTemplateVariableValue(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String) As String
            ' The two Guids come third and fourth. Reversing them compiles and sends each under
            ' the other's element name.
            Dim results() As Object = Me.Invoke("SetTemplateVariableValue", New Object() {Username, Password, MailingGUID, TemplateGUID, VariableName, VariableValue, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Keeps the same Guid order as the blocking method.
        ''' </summary>
        Public Function BeginSetTemplateVariableValue(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal VariableValue As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetTemplateVariableValue", New Object() {Username, Password, MailingGUID, TemplateGUID, VariableName, VariableValue, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the template variable assignment.
        ''' </summary>
        Public Function EndSetTemplateVariableValue(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Adds a condition to a template made of an address field, a data format and a from/to
        ''' pair of equation and data strings. Every part of the condition is a String, so the
        ''' service alone interprets them. Twelve values go out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateUseRule", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddTemplateUseRule(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String) As String
            ' AndGroup comes right after TemplateGUID, followed by AddressField, DataFormat and
            ' the two equation/data pairs.
            Dim results() As Object = Me.Invoke("AddTemplateUseRule", New Object() {Username, Password, MailingGUID, TemplateGUID, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Asynchronous form with the same twelve values.
        ''' </summary>
        Public Function BeginAddTemplateUseRule(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateUseRule", New Object() {Username, Password, MailingGUID, TemplateGUID, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the template rule.
        ''' </summary>
        Public Function EndAddTemplateUseRule(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same condition shape as AddTemplateUseRule, with BackgroundName inserted after
        ''' TemplateGUID to name the background the rule applies to, giving 13 values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateBackgroundRule", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddTemplateBackgroundRule(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String) As String
            ' Because BackgroundName is fifth, every later value sits one place further along than
            ' in AddTemplateUseRule's array.
            Dim results() As Object = Me.Invoke("AddTemplateBackgroundRule", New Object() {Username, Password, MailingGUID, TemplateGUID, BackgroundName, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Mirrors AddTemplateBackgroundRule's 13 values.
        ''' </summary>
        Public Function BeginAddTemplateBackgroundRule(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal BackgroundName As String, ByVal AndGroup As String, ByVal AddressField As String, ByVal DataFormat As String, ByVal FromEquation As String, ByVal FromData As String, ByVal ToEquation As String, ByVal ToData As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateBackgroundRule", New Object() {Username, Password, MailingGUID, TemplateGUID, BackgroundName, AndGroup, AddressField, DataFormat, FromEquation, FromData, ToEquation, ToData, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the background rule.
        ''' </summary>
        Public Function EndAddTemplateBackgroundRule(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Uploads an address list file for the mailing. FileData is sent as Base64, and
        ''' DataFormat, SheetName and the three mapping strings tell the service how to read it.
        ''' HasHeaders is a Boolean, so it is always sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddMailingListFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' Twelve values: FileName and FileData come fourth and fifth, and the five reading
            ' options follow before ReturnFormat.
            Dim results() As Object = Me.Invoke("AddMailingListFile", New Object() {Username, Password, MailingGUID, FileName, FileData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same layout. The list bytes are Base64-encoded according to AddMailingListFile's
        ''' attributes.
        ''' </summary>
        Public Function BeginAddMailingListFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FileName As String, ByVal FileData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListFile", New Object() {Username, Password, MailingGUID, FileName, FileData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the uploaded list. A large list that overran the Timeout
        ''' raises WebException here.
        ''' </summary>
        Public Function EndAddMailingListFile(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Sends the list as one String in MailingListData instead of a byte file. FileName
        ''' therefore disappears and eleven values remain. The serializer XML-escapes the text, so
        ''' delimiters such as commas or tabs arrive as sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListString", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddMailingListString(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' MailingListData takes fourth place, and the reading options after it keep the same
            ' order as in AddMailingListFile.
            Dim results() As Object = Me.Invoke("AddMailingListString", New Object() {Username, Password, MailingGUID, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Asynchronous form of the string list upload.
        ''' </summary>
        Public Function BeginAddMailingListString(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListString", New Object() {Username, Password, MailingGUID, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the string list.
        ''' </summary>
        Public Function EndAddMailingListString(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Attaches a list already stored on the service, chosen by MailingListName. Five values go
        ''' out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFromLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddMailingListFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListName As String, ByVal ReturnFormat As String) As String
            ' Credentials, MailingGUID, MailingListName and ReturnFormat.
            Dim results() As Object = Me.Invoke("AddMailingListFromLibrary", New Object() {Username, Password, MailingGUID, MailingListName, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the stored list attachment.
        ''' </summary>
        Public Function BeginAddMailingListFromLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal MailingListName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListFromLibrary", New Object() {Username, Password, MailingGUID, MailingListName, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the stored list attachment.
        ''' </summary>
        Public Function EndAddMailingListFromLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Reuses the list from an earlier order. OrderRef is an Integer here, unlike the Long in
        ''' AddTemplateFromOrder and AddMailPackFromOrder. A reference such as 3000000000 must be
        ''' narrowed first, and CInt on that value throws OverflowException.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFromOrder", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddMailingListFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Integer, ByVal ReturnFormat As String) As String
            ' Five values, with the Integer OrderRef fourth.
            Dim results() As Object = Me.Invoke("AddMailingListFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Also takes OrderRef as Integer, matching the blocking method.
        ''' </summary>
        Public Function BeginAddMailingListFromOrder(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal OrderRef As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListFromOrder", New Object() {Username, Password, MailingGUID, OrderRef, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the list copied from an order.
        ''' </summary>
        Public Function EndAddMailingListFromOrder(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Adds one recipient with every field at once: six address lines, a proof flag, name and
        ''' contact details, two customer identifiers, three StreamPages Integers and ten Custom
        ''' strings, 39 values in all. UseForProof and the StreamPages counts are value types, so
        ''' they always go out as false or 0 when not set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddAddress", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddAddress(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal UseForProof As Boolean, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal Email As String, ByVal Telephone As String, ByVal DirectLine As String, ByVal Mobile As String, ByVal Facsimile As String, ByVal ExtraInfo As String, ByVal Notes As String, ByVal CustomerAddressID As String, ByVal CustomerImportID As String, ByVal StreamPages1 As Integer, ByVal StreamPages2 As Integer, ByVal StreamPages3 As Integer, ByVal Custom1 As String, ByVal Custom2 As String, ByVal Custom3 As String, ByVal Custom4 As String, ByVal Custom5 As String, ByVal Custom6 As String, ByVal Custom7 As String, ByVal Custom8 As String, ByVal Custom9 As String, ByVal Custom10 As String, ByVal ReturnFormat As String) As String
            ' In this 39-value array UseForProof is tenth, the StreamPages Integers fill places 26
            ' to 28, and Custom1 to Custom10 fill places 29 to 38 before ReturnFormat.
            Dim results() As Object = Me.Invoke("AddAddress", New Object() {Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, UseForProof, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, Email, Telephone, DirectLine, Mobile, Facsimile, ExtraInfo, Notes, CustomerAddressID, CustomerImportID, StreamPages1, StreamPages2, StreamPages3, Custom1, Custom2, Custom3, Custom4, Custom5, Custom6, Custom7, Custom8, Custom9, Custom10, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Repeats all 39 parameters. Adding a field means editing the blocking signature, this one
        ''' and both arrays at the same index.
        ''' </summary>
        Public Function BeginAddAddress(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal Address1 As String, ByVal Address2 As String, ByVal Address3 As String, ByVal Address4 As String, ByVal Address5 As String, ByVal Address6 As String, ByVal UseForProof As Boolean, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal Fullname As String, ByVal JobTitle As String, ByVal CompanyName As String, ByVal Email As String, ByVal Telephone As String, ByVal DirectLine As String, ByVal Mobile As String, ByVal Facsimile As String, ByVal ExtraInfo As String, ByVal Notes As String, ByVal CustomerAddressID As String, ByVal CustomerImportID As String, ByVal StreamPages1 As Integer, ByVal StreamPages2 As Integer, ByVal StreamPages3 As Integer, ByVal Custom1 As String, ByVal Custom2 As String, ByVal Custom3 As String, ByVal Custom4 As String, ByVal Custom5 As String, ByVal Custom6 As String, ByVal Custom7 As String, ByVal Custom8 As String, ByVal Custom9 As String, ByVal Custom10 As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddAddress", New Object() {Username, Password, MailingGUID, Address1, Address2, Address3, Address4, Address5, Address6, UseForProof, Title, FirstName, Surname, Fullname, JobTitle, CompanyName, Email, Telephone, DirectLine, Mobile, Facsimile, ExtraInfo, Notes, CustomerAddressID, CustomerImportID, StreamPages1, StreamPages2, StreamPages3, Custom1, Custom2, Custom3, Custom4, Custom5, Custom6, Custom7, Custom8, Custom9, Custom10, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the added address.
        ''' </summary>
        Public Function EndAddAddress(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Adds the calling account's own address to the mailing, so only the credentials,
        ''' MailingGUID and ReturnFormat go out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddSelf", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddSelf(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values, with no address fields. What gets added is decided by the service from
            ' the credentials.
            Dim results() As Object = Me.Invoke("AddSelf", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of AddSelf.
        ''' </summary>
        Public Function BeginAddSelf(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddSelf", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for AddSelf.
        ''' </summary>
        Public Function EndAddSelf(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Asks the service to correct the mailing's addresses using the method named in
        ''' CorrectionMethod, a plain String sent unchecked.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AutoCorrectAddresses", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AutoCorrectAddresses(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CorrectionMethod As String, ByVal ReturnFormat As String) As String
            ' Five values: credentials, MailingGUID, CorrectionMethod and ReturnFormat.
            Dim results() As Object = Me.Invoke("AutoCorrectAddresses", New Object() {Username, Password, MailingGUID, CorrectionMethod, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Asynchronous form of the address correction request.
        ''' </summary>
        Public Function BeginAutoCorrectAddresses(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CorrectionMethod As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AutoCorrectAddresses", New Object() {Username, Password, MailingGUID, CorrectionMethod, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the correction request.
        ''' </summary>
        Public Function EndAutoCorrectAddresses(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Sets the mailing list's proof option from the ProofOption string. No value checking
        ''' happens on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/SetMailingListProofOption", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function SetMailingListProofOption(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ProofOption As String, ByVal ReturnFormat As String) As String
            ' Five values, in the same layout as AutoCorrectAddresses with ProofOption in the
            ' fourth slot.
            Dim results() As Object = Me.Invoke("SetMailingListProofOption", New Object() {Username, Password, MailingGUID, ProofOption, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the proof option change.
        ''' </summary>
        Public Function BeginSetMailingListProofOption(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ProofOption As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SetMailingListProofOption", New Object() {Username, Password, MailingGUID, ProofOption, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the proof option change.
        ''' </summary>
        Public Function EndSetMailingListProofOption(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Cancels the mailing named by MailingGUID. The request carries only the credentials, the
        ''' Guid and ReturnFormat.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CancelMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function CancelMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values. DeleteMailing, DeleteMailPack and DeleteMailingList use the same
            ' layout, so only the name string decides which operation runs.
            Dim results() As Object = Me.Invoke("CancelMailing", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' The name string passed to BeginInvoke must stay "CancelMailing". Changing it to another
        ''' four-value operation would still serialize but would run that operation instead.
        ''' </summary>
        Public Function BeginCancelMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CancelMailing", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the cancellation.
        ''' </summary>
        Public Function EndCancelMailing(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Deletes the mailing named by MailingGUID, using the same four-value shape as
        ''' CancelMailing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/DeleteMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function DeleteMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values. The operation name string alone separates this call from the other
            ' four-value ones.
            Dim results() As Object = Me.Invoke("DeleteMailing", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the mailing deletion.
        ''' </summary>
        Public Function BeginDeleteMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteMailing", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the deletion.
        ''' </summary>
        Public Function EndDeleteMailing(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Removes one template from a mailing, so it needs both Guids, MailingGUID first and
        ''' TemplateGUID second.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/DeleteTemplate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function DeleteTemplate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Five values. Swapping the two Guids compiles and sends each under the other's name.
            Dim results() As Object = Me.Invoke("DeleteTemplate", New Object() {Username, Password, MailingGUID, TemplateGUID, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Keeps MailingGUID ahead of TemplateGUID, as in the blocking method.
        ''' </summary>
        Public Function BeginDeleteTemplate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteTemplate", New Object() {Username, Password, MailingGUID, TemplateGUID, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the template removal.
        ''' </summary>
        Public Function EndDeleteTemplate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Removes the mail pack from the mailing, using the same four-value shape as
        ''' DeleteMailing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/DeleteMailPack", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function DeleteMailPack(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values: credentials, MailingGUID and ReturnFormat.
            Dim results() As Object = Me.Invoke("DeleteMailPack", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the mail pack removal.
        ''' </summary>
        Public Function BeginDeleteMailPack(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteMailPack", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the mail pack removal.
        ''' </summary>
        Public Function EndDeleteMailPack(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Removes the mailing's address list, using the same four-value shape as the other
        ''' removals.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/DeleteMailingList", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function DeleteMailingList(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values. Only the name string differs from DeleteMailPack's call.
            Dim results() As Object = Me.Invoke("DeleteMailingList", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the list removal.
        ''' </summary>
        Public Function BeginDeleteMailingList(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteMailingList", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the list removal.
        ''' </summary>
        Public Function EndDeleteMailingList(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Fetches one page of a template as binary data, addressed only by TemplateGUID and
        ''' PageNumber, with no MailingGUID. The result is marked base64Binary, so the Base64 reply
        ''' text is decoded into bytes. The caller therefore gets a byte array, Nothing or an
        ''' exception, never a text message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetTemplateImage", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetTemplateImage(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Five values. The last one is FailureReturnFormat rather than ReturnFormat and is
            ' sent as given.
            Dim results() As Object = Me.Invoke("GetTemplateImage", New Object() {Username, Password, TemplateGUID, PageNumber, FailureReturnFormat})
            ' The cast targets Byte(). Any code that treats this result as text must convert it
            ' itself.
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' Asynchronous form. The Base64 decoding of the reply still follows GetTemplateImage's
        ''' return attribute.
        ''' </summary>
        Public Function BeginGetTemplateImage(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetTemplateImage", New Object() {Username, Password, TemplateGUID, PageNumber, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the decoded bytes for the page. A result begun by a String-returning operation
        ''' would fail this cast.
        ''' </summary>
        Public Function EndGetTemplateImage(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' Asks the service to process the mailing, with Submit and PartialProcess as Booleans and
        ''' MaxPriceExVAT as a Double written in invariant form, so 12.5 goes out as "12.5". The
        ''' four notification strings and POReference pass through unchecked. Every value-type flag
        ''' is always sent, so passing Nothing means false or 0, not absent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ProcessMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ProcessMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CustomerApplication As String, ByVal Submit As Boolean, ByVal PartialProcess As Boolean, ByVal MaxPriceExVAT As Double, ByVal POReference As String, ByVal PaymentMethod As String, ByVal SkipPreviewImageGeneration As Boolean, ByVal EmailSuccessList As String, ByVal EmailErrorList As String, ByVal HttpPostOnSuccess As String, ByVal HttpPostOnError As String, ByVal ReturnFormat As String) As String
            ' 15 values. The Booleans Submit and PartialProcess sit fifth and sixth, MaxPriceExVAT
            ' seventh, and the four notification strings come just before ReturnFormat.
            Dim results() As Object = Me.Invoke("ProcessMailing", New Object() {Username, Password, MailingGUID, CustomerApplication, Submit, PartialProcess, MaxPriceExVAT, POReference, PaymentMethod, SkipPreviewImageGeneration, EmailSuccessList, EmailErrorList, HttpPostOnSuccess, HttpPostOnError, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Mirrors ProcessMailing's 15 parameters. Processing a large mailing can take time, so
        ''' this form keeps the calling thread free.
        ''' </summary>
        Public Function BeginProcessMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CustomerApplication As String, ByVal Submit As Boolean, ByVal PartialProcess As Boolean, ByVal MaxPriceExVAT As Double, ByVal POReference As String, ByVal PaymentMethod As String, ByVal SkipPreviewImageGeneration As Boolean, ByVal EmailSuccessList As String, ByVal EmailErrorList As String, ByVal HttpPostOnSuccess As String, ByVal HttpPostOnError As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ProcessMailing", New Object() {Username, Password, MailingGUID, CustomerApplication, Submit, PartialProcess, MaxPriceExVAT, POReference, PaymentMethod, SkipPreviewImageGeneration, EmailSuccessList, EmailErrorList, HttpPostOnSuccess, HttpPostOnError, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for processing. A server that answers after the Timeout surfaces
        ''' here as WebException.
        ''' </summary>
        Public Function EndProcessMailing(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Reads back the mailing's details as text in the requested ReturnFormat. The request has
        ''' the same four-value shape as GetStatus.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingDetails", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetMailingDetails(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values: credentials, MailingGUID and ReturnFormat.
            Dim results() As Object = Me.Invoke("GetMailingDetails", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the details read.
        ''' </summary>
        Public Function BeginGetMailingDetails(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMailingDetails", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the details text.
        ''' </summary>
        Public Function EndGetMailingDetails(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Reads the mailing's status as text. A caller checking it repeatedly pays for one full
        ''' HTTP request each time, since nothing is cached here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetStatus", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetStatus(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values, the same layout as GetMailingDetails.
            Dim results() As Object = Me.Invoke("GetStatus", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the status read, so a caller can poll without blocking.
        ''' </summary>
        Public Function BeginGetStatus(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetStatus", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the status text.
        ''' </summary>
        Public Function EndGetStatus(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Downloads a proof of the whole mailing as bytes decoded from the Base64 reply. Like the
        ''' other Byte() operations, it can yield only bytes, Nothing or an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetProofFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetProofFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four values, ending with FailureReturnFormat.
            Dim results() As Object = Me.Invoke("GetProofFile", New Object() {Username, Password, MailingGUID, FailureReturnFormat})
            ' The returned array may be large. It is fully decoded in memory before this cast.
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' Asynchronous proof download, decoded by GetProofFile's return attribute.
        ''' </summary>
        Public Function BeginGetProofFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetProofFile", New Object() {Username, Password, MailingGUID, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the proof bytes for the call begun by BeginGetProofFile.
        ''' </summary>
        Public Function EndGetProofFile(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' Downloads one page of the mailing's proof as bytes. It takes the same PageNumber and
        ''' FailureReturnFormat pair as GetTemplateImage, but the page is chosen by MailingGUID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetProofImage", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetProofImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Five values, with PageNumber fourth.
            Dim results() As Object = Me.Invoke("GetProofImage", New Object() {Username, Password, MailingGUID, PageNumber, FailureReturnFormat})
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' Non-blocking form of the proof page download.
        ''' </summary>
        Public Function BeginGetProofImage(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal PageNumber As Integer, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetProofImage", New Object() {Username, Password, MailingGUID, PageNumber, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the decoded proof page bytes.
        ''' </summary>
        Public Function EndGetProofImage(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' Reads the account balance for AccountType. It needs no Guid, so it can run before any
        ''' mailing exists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetBalance", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetBalance(ByVal Username As String, ByVal Password As String, ByVal AccountType As String, ByVal ReturnFormat As String) As String
            ' Four values: credentials, AccountType and ReturnFormat.
            Dim results() As Object = Me.Invoke("GetBalance", New Object() {Username, Password, AccountType, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the balance read.
        ''' </summary>
        Public Function BeginGetBalance(ByVal Username As String, ByVal Password As String, ByVal AccountType As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetBalance", New Object() {Username, Password, AccountType, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the balance text.
        ''' </summary>
        Public Function EndGetBalance(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Despite its name this returns a String, not a Guid. A caller wanting to pass the result
        ''' to other operations must turn it into a Guid itself. OrderRef is a Long here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingGUIDFromOrderRef", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetMailingGUIDFromOrderRef(ByVal Username As String, ByVal Password As String, ByVal OrderRef As Long, ByVal ReturnFormat As String) As String
            ' Four values, with the Long OrderRef third.
            Dim results() As Object = Me.Invoke("GetMailingGUIDFromOrderRef", New Object() {Username, Password, OrderRef, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the order lookup.
        ''' </summary>
        Public Function BeginGetMailingGUIDFromOrderRef(ByVal Username As String, ByVal Password As String, ByVal OrderRef As Long, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMailingGUIDFromOrderRef", New Object() {Username, Password, OrderRef, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the lookup text, still to be parsed by the caller.
        ''' </summary>
        Public Function EndGetMailingGUIDFromOrderRef(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Records the user's approval of the mailing. The request is the usual four-value shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/UserApproveMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function UserApproveMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values: credentials, MailingGUID and ReturnFormat.
            Dim results() As Object = Me.Invoke("UserApproveMailing", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the approval.
        ''' </summary>
        Public Function BeginUserApproveMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UserApproveMailing", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the approval.
        ''' </summary>
        Public Function EndUserApproveMailing(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Withdraws an approval. It has the same four-value shape as UserApproveMailing, so only
        ''' the operation name tells the two apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CancelMailingApproval", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function CancelMailingApproval(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values, sent under the "CancelMailingApproval" name.
            Dim results() As Object = Me.Invoke("CancelMailingApproval", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the approval withdrawal.
        ''' </summary>
        Public Function BeginCancelMailingApproval(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CancelMailingApproval", New Object() {Username, Password, MailingGUID, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the withdrawal.
        ''' </summary>
        Public Function EndCancelMailingApproval(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Lists mailings page by page, filtered by product type, date range, search text and four
        ''' Boolean switches. SubmittedFrom and SubmittedTo are value types, so each request carries
        ''' both dates. Passing Nothing sends 0001-01-01, not an open bound.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailings", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListMailings(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' 17 values. The first twelve, up to PageSize, match ListMailingsPageCount's first
            ' twelve. PageNumber, SortColumn, SortDescending, ListFormat and FailureReturnFormat
            ' follow.
            Dim results() As Object = Me.Invoke("ListMailings", New Object() {Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same 17-value order. The sort and paging arguments sit after CustomerApplication, as in
        ''' the blocking method.
        ''' </summary>
        Public Function BeginListMailings(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListMailings", New Object() {Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns one page of the listing as text in ListFormat.
        ''' </summary>
        Public Function EndListMailings(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Takes the same filters and PageSize as ListMailings, its first twelve values, plus
        ''' ReturnFormat. Calling it with identical values keeps the count and the listed pages tied
        ''' to one filter, while a different PageSize would count a different paging.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailingsPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListMailingsPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' 13 values. ReturnFormat directly follows PageSize.
            Dim results() As Object = Me.Invoke("ListMailingsPageCount", New Object() {Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the page count request.
        ''' </summary>
        Public Function BeginListMailingsPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SubmittedFrom As Date, ByVal SubmittedTo As Date, ByVal SearchText As String, ByVal OutstandingOnly As Boolean, ByVal AllUsers As Boolean, ByVal CanContentApproveOnly As Boolean, ByVal CanBudgetApproveOnly As Boolean, ByVal CustomerApplication As String, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListMailingsPageCount", New Object() {Username, Password, ProductType, SubmittedFrom, SubmittedTo, SearchText, OutstandingOnly, AllUsers, CanContentApproveOnly, CanBudgetApproveOnly, CustomerApplication, PageSize, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the page count as text. Converting it to a number is up to the caller.
        ''' </summary>
        Public Function EndListMailingsPageCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Lists stored templates page by page, filtered by product type, addressed-only flag,
        ''' search text and the Inserts flag. Twelve values go out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryTemplates", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListLibraryTemplates(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' AddressedDocumentsOnly and Inserts are Booleans, fourth and sixth, around
            ' SearchText. Paging and sort values follow them.
            Dim results() As Object = Me.Invoke("ListLibraryTemplates", New Object() {Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same twelve-value layout as the blocking listing.
        ''' </summary>
        Public Function BeginListLibraryTemplates(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryTemplates", New Object() {Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns one page of template names and details as text.
        ''' </summary>
        Public Function EndListLibraryTemplates(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Shares ListLibraryTemplates' first seven values, through PageSize, and ends with
        ''' ReturnFormat, eight values in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryTemplatesPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListLibraryTemplatesPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Eight values. Keeping the first seven the same as in the listing call keeps the
            ' count consistent with it.
            Dim results() As Object = Me.Invoke("ListLibraryTemplatesPageCount", New Object() {Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the template page count.
        ''' </summary>
        Public Function BeginListLibraryTemplatesPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal AddressedDocumentsOnly As Boolean, ByVal SearchText As String, ByVal Inserts As Boolean, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryTemplatesPageCount", New Object() {Username, Password, ProductType, AddressedDocumentsOnly, SearchText, Inserts, PageSize, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the template page count as text.
        ''' </summary>
        Public Function EndListLibraryTemplatesPageCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Lists stored backgrounds page by page, filtered by product type and search text. Ten
        ''' values go out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryBackgrounds", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListLibraryBackgrounds(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Ten values: ProductType, SearchText, PageSize, PageNumber, the two sort values,
            ' ListFormat and FailureReturnFormat after the credentials.
            Dim results() As Object = Me.Invoke("ListLibraryBackgrounds", New Object() {Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same layout as ListLibraryBackgrounds.
        ''' </summary>
        Public Function BeginListLibraryBackgrounds(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryBackgrounds", New Object() {Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns one page of the background listing.
        ''' </summary>
        Public Function EndListLibraryBackgrounds(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Takes ListLibraryBackgrounds' first five values, through PageSize, then ReturnFormat.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryBackgroundsPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListLibraryBackgroundsPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Six values in all.
            Dim results() As Object = Me.Invoke("ListLibraryBackgroundsPageCount", New Object() {Username, Password, ProductType, SearchText, PageSize, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the background page count.
        ''' </summary>
        Public Function BeginListLibraryBackgroundsPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryBackgroundsPageCount", New Object() {Username, Password, ProductType, SearchText, PageSize, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the background page count as text.
        ''' </summary>
        Public Function EndListLibraryBackgroundsPageCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Lists stored mail packs page by page. Its parameter layout is identical to
        ''' ListLibraryBackgrounds, so only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryMailPacks", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListLibraryMailPacks(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Ten values in the same order as the background listing.
            Dim results() As Object = Me.Invoke("ListLibraryMailPacks", New Object() {Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the mail pack listing.
        ''' </summary>
        Public Function BeginListLibraryMailPacks(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryMailPacks", New Object() {Username, Password, ProductType, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns one page of the mail pack listing.
        ''' </summary>
        Public Function EndListLibraryMailPacks(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Counts mail pack pages, using ListLibraryMailPacks' first five values plus ReturnFormat.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryMailPacksPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListLibraryMailPacksPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Six values.
            Dim results() As Object = Me.Invoke("ListLibraryMailPacksPageCount", New Object() {Username, Password, ProductType, SearchText, PageSize, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the mail pack page count.
        ''' </summary>
        Public Function BeginListLibraryMailPacksPageCount(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryMailPacksPageCount", New Object() {Username, Password, ProductType, SearchText, PageSize, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the mail pack page count as text.
        ''' </summary>
        Public Function EndListLibraryMailPacksPageCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Lists stored mailing lists. Unlike the other library listings it takes no ProductType,
        ''' so SearchText follows the credentials directly and nine values go out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryMailingLists", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListLibraryMailingLists(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Nine values. Arrays copied from the background listing must drop ProductType, or
            ' every later value shifts one place.
            Dim results() As Object = Me.Invoke("ListLibraryMailingLists", New Object() {Username, Password, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same nine-value layout as ListLibraryMailingLists.
        ''' </summary>
        Public Function BeginListLibraryMailingLists(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal PageNumber As Integer, ByVal SortColumn As String, ByVal SortDescending As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryMailingLists", New Object() {Username, Password, SearchText, PageSize, PageNumber, SortColumn, SortDescending, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns one page of the mailing list listing.
        ''' </summary>
        Public Function EndListLibraryMailingLists(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Counts mailing list pages from SearchText and PageSize alone, five values in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListLibraryMailingListsPageCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListLibraryMailingListsPageCount(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String) As String
            ' Five values: credentials, SearchText, PageSize and ReturnFormat.
            Dim results() As Object = Me.Invoke("ListLibraryMailingListsPageCount", New Object() {Username, Password, SearchText, PageSize, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the mailing list page count.
        ''' </summary>
        Public Function BeginListLibraryMailingListsPageCount(ByVal Username As String, ByVal Password As String, ByVal SearchText As String, ByVal PageSize As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListLibraryMailingListsPageCount", New Object() {Username, Password, SearchText, PageSize, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the mailing list page count as text.
        ''' </summary>
        Public Function EndListLibraryMailingListsPageCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Lists the filter categories available for a mailing. AddMailingFilter takes a
        ''' CategoryName for the same MailingGUID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailingFilterCategories", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListMailingFilterCategories(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Five values: credentials, MailingGUID, ListFormat and FailureReturnFormat.
            Dim results() As Object = Me.Invoke("ListMailingFilterCategories", New Object() {Username, Password, MailingGUID, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the category listing.
        ''' </summary>
        Public Function BeginListMailingFilterCategories(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListMailingFilterCategories", New Object() {Username, Password, MailingGUID, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the category listing as text.
        ''' </summary>
        Public Function EndListMailingFilterCategories(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Lists the filter values within one category of the mailing, named by CategoryName.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailingFiltersForCategory", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListMailingFiltersForCategory(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Six values, with CategoryName fourth.
            Dim results() As Object = Me.Invoke("ListMailingFiltersForCategory", New Object() {Username, Password, MailingGUID, CategoryName, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the per-category filter listing.
        ''' </summary>
        Public Function BeginListMailingFiltersForCategory(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CategoryName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListMailingFiltersForCategory", New Object() {Username, Password, MailingGUID, CategoryName, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the filter values as text.
        ''' </summary>
        Public Function EndListMailingFiltersForCategory(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Lists a template's variables by TemplateGUID alone. RequiresEntryOnly is a Boolean that
        ''' always goes out, false when the caller passes Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListTemplateVariables", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListTemplateVariables(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal RequiresEntryOnly As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Six values: the Guid, the Boolean, ListFormat and FailureReturnFormat after the
            ' credentials.
            Dim results() As Object = Me.Invoke("ListTemplateVariables", New Object() {Username, Password, TemplateGUID, RequiresEntryOnly, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the variable listing.
        ''' </summary>
        Public Function BeginListTemplateVariables(ByVal Username As String, ByVal Password As String, ByVal TemplateGUID As System.Guid, ByVal RequiresEntryOnly As Boolean, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListTemplateVariables", New Object() {Username, Password, TemplateGUID, RequiresEntryOnly, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the variable listing as text.
        ''' </summary>
        Public Function EndListTemplateVariables(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Lists the values held for one variable, scoped by both MailingGUID and TemplateGUID, in
        ''' that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListMailingVariableValues", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListMailingVariableValues(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Seven values. VariableName follows the two Guids.
            Dim results() As Object = Me.Invoke("ListMailingVariableValues", New Object() {Username, Password, MailingGUID, TemplateGUID, VariableName, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Keeps the Guid order of the blocking method.
        ''' </summary>
        Public Function BeginListMailingVariableValues(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateGUID As System.Guid, ByVal VariableName As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListMailingVariableValues", New Object() {Username, Password, MailingGUID, TemplateGUID, VariableName, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the variable values as text.
        ''' </summary>
        Public Function EndListMailingVariableValues(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Lists product types using only credentials and the two format strings. No mailing has to
        ''' exist first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListProductTypes", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListProductTypes(ByVal Username As String, ByVal Password As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Four values: credentials, ListFormat and FailureReturnFormat.
            Dim results() As Object = Me.Invoke("ListProductTypes", New Object() {Username, Password, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the product type listing.
        ''' </summary>
        Public Function BeginListProductTypes(ByVal Username As String, ByVal Password As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListProductTypes", New Object() {Username, Password, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the product type listing as text.
        ''' </summary>
        Public Function EndListProductTypes(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Lists document types for one ProductType string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ListDocumentTypes", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ListDocumentTypes(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String) As String
            ' Five values, with ProductType third.
            Dim results() As Object = Me.Invoke("ListDocumentTypes", New Object() {Username, Password, ProductType, ListFormat, FailureReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the document type listing.
        ''' </summary>
        Public Function BeginListDocumentTypes(ByVal Username As String, ByVal Password As String, ByVal ProductType As String, ByVal ListFormat As String, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ListDocumentTypes", New Object() {Username, Password, ProductType, ListFormat, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the document type listing as text.
        ''' </summary>
        Public Function EndListDocumentTypes(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Creates an account. It carries two sets of sign-in values: Username and Password for the
        ''' calling login, and LoginUserID and LoginUserIDPassword for the new one. Both pairs are
        ''' Strings, so mixing them up compiles. AllowWebServiceAccess is a Boolean and is always
        ''' sent. Sixteen values go out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CreateAccount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function CreateAccount(ByVal Username As String, ByVal Password As String, ByVal AccountName As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal ReferredBy As String, ByVal HowDidYouFindUs As String, ByVal ReturnFormat As String) As String
            ' The new account's details fill places three to twelve. AllowWebServiceAccess is
            ' thirteenth, and ReferredBy and HowDidYouFindUs precede ReturnFormat.
            Dim results() As Object = Me.Invoke("CreateAccount", New Object() {Username, Password, AccountName, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, ReferredBy, HowDidYouFindUs, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same 16-value layout as CreateAccount.
        ''' </summary>
        Public Function BeginCreateAccount(ByVal Username As String, ByVal Password As String, ByVal AccountName As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal ReferredBy As String, ByVal HowDidYouFindUs As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CreateAccount", New Object() {Username, Password, AccountName, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, ReferredBy, HowDidYouFindUs, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the new account.
        ''' </summary>
        Public Function EndCreateAccount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Adds a user under the calling account. Six Boolean permission and behaviour flags are
        ''' always sent, so leaving one as Nothing grants or withholds it as false rather than
        ''' leaving the service default. AccountRole is a free String. Nineteen values go out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddUser", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddUser(ByVal Username As String, ByVal Password As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal AccountDataAdministrator As Boolean, ByVal ApprovingAdministrator As Boolean, ByVal CanSpendCredit As Boolean, ByVal AccountRole As String, ByVal DefaultMailingsToAdvanceMode As Boolean, ByVal DoNotSendEmails As Boolean, ByVal ReturnFormat As String) As String
            ' The flags sit from twelfth to eighteenth place, with AccountRole between
            ' CanSpendCredit and DefaultMailingsToAdvanceMode. Misplacing one flag sends it under
            ' another's name.
            Dim results() As Object = Me.Invoke("AddUser", New Object() {Username, Password, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, AccountDataAdministrator, ApprovingAdministrator, CanSpendCredit, AccountRole, DefaultMailingsToAdvanceMode, DoNotSendEmails, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Mirrors AddUser's 19 parameters in the same order.
        ''' </summary>
        Public Function BeginAddUser(ByVal Username As String, ByVal Password As String, ByVal LoginUserID As String, ByVal LoginUserIDPassword As String, ByVal Title As String, ByVal FirstName As String, ByVal Surname As String, ByVal JobTitle As String, ByVal Telephone As String, ByVal Address As String, ByVal EmailAddress As String, ByVal AllowWebServiceAccess As Boolean, ByVal AccountDataAdministrator As Boolean, ByVal ApprovingAdministrator As Boolean, ByVal CanSpendCredit As Boolean, ByVal AccountRole As String, ByVal DefaultMailingsToAdvanceMode As Boolean, ByVal DoNotSendEmails As Boolean, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddUser", New Object() {Username, Password, LoginUserID, LoginUserIDPassword, Title, FirstName, Surname, JobTitle, Telephone, Address, EmailAddress, AllowWebServiceAccess, AccountDataAdministrator, ApprovingAdministrator, CanSpendCredit, AccountRole, DefaultMailingsToAdvanceMode, DoNotSendEmails, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the new user.
        ''' </summary>
        Public Function EndAddUser(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Links the user named in LinkUserName to one level and value of an organisation
        ''' structure. All three are plain Strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddUserOrganisationStructureLink", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddUserOrganisationStructureLink(ByVal Username As String, ByVal Password As String, ByVal LinkUserName As String, ByVal OrganisationStructureLevel As String, ByVal OrganisationStructureValue As String, ByVal ReturnFormat As String) As String
            ' Six values, with LinkUserName third.
            Dim results() As Object = Me.Invoke("AddUserOrganisationStructureLink", New Object() {Username, Password, LinkUserName, OrganisationStructureLevel, OrganisationStructureValue, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the organisation link.
        ''' </summary>
        Public Function BeginAddUserOrganisationStructureLink(ByVal Username As String, ByVal Password As String, ByVal LinkUserName As String, ByVal OrganisationStructureLevel As String, ByVal OrganisationStructureValue As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddUserOrganisationStructureLink", New Object() {Username, Password, LinkUserName, OrganisationStructureLevel, OrganisationStructureValue, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the link.
        ''' </summary>
        Public Function EndAddUserOrganisationStructureLink(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Stores one header and value pair of sign-up data for the calling user.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddUserSignupData", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddUserSignupData(ByVal Username As String, ByVal Password As String, ByVal SignUpHeader As String, ByVal SignUpValue As String, ByVal ReturnFormat As String) As String
            ' Five values: credentials, SignUpHeader, SignUpValue and ReturnFormat.
            Dim results() As Object = Me.Invoke("AddUserSignupData", New Object() {Username, Password, SignUpHeader, SignUpValue, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the sign-up data call.
        ''' </summary>
        Public Function BeginAddUserSignupData(ByVal Username As String, ByVal Password As String, ByVal SignUpHeader As String, ByVal SignUpValue As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddUserSignupData", New Object() {Username, Password, SignUpHeader, SignUpValue, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the sign-up data.
        ''' </summary>
        Public Function EndAddUserSignupData(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Stores an address list file in the library under MailingListName. MailingListData is a
        ''' byte array sent as Base64 here, but a String in AddMailingListStringToLibrary. The
        ''' format argument is named FileType here instead of DataFormat, though it sits in the same
        ''' relative position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFileToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddMailingListFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal MailingListData() As Byte, ByVal FileType As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' Twelve values. FileType is sixth, just after the list bytes.
            Dim results() As Object = Me.Invoke("AddMailingListFileToLibrary", New Object() {Username, Password, MailingListName, FileName, MailingListData, FileType, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same twelve-value layout. Base64 encoding follows the blocking method's attribute.
        ''' </summary>
        Public Function BeginAddMailingListFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal FileName As String, ByVal MailingListData() As Byte, ByVal FileType As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListFileToLibrary", New Object() {Username, Password, MailingListName, FileName, MailingListData, FileType, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the stored list.
        ''' </summary>
        Public Function EndAddMailingListFileToLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Stores a list given as one String in the library. It mirrors AddMailingListString
        ''' without MailingGUID, with MailingListName in its place, eleven values in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListStringToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddMailingListStringToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' MailingListName is third and MailingListData fourth, followed by the same reading
            ' options as the per-mailing string upload.
            Dim results() As Object = Me.Invoke("AddMailingListStringToLibrary", New Object() {Username, Password, MailingListName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the library string upload.
        ''' </summary>
        Public Function BeginAddMailingListStringToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailingListName As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListStringToLibrary", New Object() {Username, Password, MailingListName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the library string upload.
        ''' </summary>
        Public Function EndAddMailingListStringToLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Stores a template file in the library. It takes AddTemplateFile's parameters minus
        ''' MailingGUID, so each later value sits one place earlier, 20 values in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFileToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddTemplateFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal TemplateName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String) As String
            ' FileData is the fifth element here, against sixth in AddTemplateFile's array.
            Dim results() As Object = Me.Invoke("AddTemplateFileToLibrary", New Object() {Username, Password, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same 20-value layout as AddTemplateFileToLibrary.
        ''' </summary>
        Public Function BeginAddTemplateFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal TemplateName As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateFileToLibrary", New Object() {Username, Password, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the stored template.
        ''' </summary>
        Public Function EndAddTemplateFileToLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Stores a background file in the library. DocumentType comes before FileName, a field
        ''' AddTemplateBackgroundFile does not have. FileData is sent as Base64.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddBackgroundFileToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddBackgroundFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal BackgroundName As String, ByVal DocumentType As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String) As String
            ' Eight values, with FileData sixth.
            Dim results() As Object = Me.Invoke("AddBackgroundFileToLibrary", New Object() {Username, Password, BackgroundName, DocumentType, FileName, FileData, EncryptionPassword, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same eight-value layout as the blocking method.
        ''' </summary>
        Public Function BeginAddBackgroundFileToLibrary(ByVal Username As String, ByVal Password As String, ByVal BackgroundName As String, ByVal DocumentType As String, ByVal FileName As String, ByVal FileData() As Byte, ByVal EncryptionPassword As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddBackgroundFileToLibrary", New Object() {Username, Password, BackgroundName, DocumentType, FileName, FileData, EncryptionPassword, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the stored background.
        ''' </summary>
        Public Function EndAddBackgroundFileToLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Creates a named mail pack in the library for one DocumentType. No file data is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailPackToLibrary", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddMailPackToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal DocumentType As String, ByVal ReturnFormat As String) As String
            ' Five values: credentials, MailPackName, DocumentType and ReturnFormat.
            Dim results() As Object = Me.Invoke("AddMailPackToLibrary", New Object() {Username, Password, MailPackName, DocumentType, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the library mail pack creation.
        ''' </summary>
        Public Function BeginAddMailPackToLibrary(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal DocumentType As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailPackToLibrary", New Object() {Username, Password, MailPackName, DocumentType, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the new mail pack.
        ''' </summary>
        Public Function EndAddMailPackToLibrary(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Adds a library template to a library mail pack, both named by String rather than Guid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateToLibraryMailPack", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddTemplateToLibraryMailPack(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal TemplateName As String, ByVal ReturnFormat As String) As String
            ' Five values, MailPackName before TemplateName.
            Dim results() As Object = Me.Invoke("AddTemplateToLibraryMailPack", New Object() {Username, Password, MailPackName, TemplateName, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Keeps MailPackName ahead of TemplateName, as in the blocking method.
        ''' </summary>
        Public Function BeginAddTemplateToLibraryMailPack(ByVal Username As String, ByVal Password As String, ByVal MailPackName As String, ByVal TemplateName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddTemplateToLibraryMailPack", New Object() {Username, Password, MailPackName, TemplateName, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the mail pack addition.
        ''' </summary>
        Public Function EndAddTemplateToLibraryMailPack(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Sends a list as text only to have its addresses counted, so no MailingGUID or list name
        ''' is involved. Ten values go out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListStringForAddressCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddMailingListStringForAddressCount(ByVal Username As String, ByVal Password As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' MailingListData is third, and the reading options follow in the same order as the
            ' other string list calls.
            Dim results() As Object = Me.Invoke("AddMailingListStringForAddressCount", New Object() {Username, Password, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the string count upload.
        ''' </summary>
        Public Function BeginAddMailingListStringForAddressCount(ByVal Username As String, ByVal Password As String, ByVal MailingListData As String, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListStringForAddressCount", New Object() {Username, Password, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the count upload. PollMailingListAddressCounts takes a
        ''' MailingListGUID that the caller must parse from text it holds.
        ''' </summary>
        Public Function EndAddMailingListStringForAddressCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' The file form of the count upload. FileName and the Base64-encoded MailingListData
        ''' replace the single String, eleven values in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFileForAddressCount", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function AddMailingListFileForAddressCount(ByVal Username As String, ByVal Password As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal MailingListData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' Eleven values, with the list bytes fourth.
            Dim results() As Object = Me.Invoke("AddMailingListFileForAddressCount", New Object() {Username, Password, FileName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same eleven-value layout, with encoding driven by the blocking method.
        ''' </summary>
        Public Function BeginAddMailingListFileForAddressCount(ByVal Username As String, ByVal Password As String, ByVal FileName As String, ByVal MailingListData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AddMailingListFileForAddressCount", New Object() {Username, Password, FileName, MailingListData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the file count upload.
        ''' </summary>
        Public Function EndAddMailingListFileForAddressCount(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Asks for the address counts of a list by MailingListGUID. Each call is a separate HTTP
        ''' request, so repeated polling costs one round trip each time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/PollMailingListAddressCounts", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function PollMailingListAddressCounts(ByVal Username As String, ByVal Password As String, ByVal MailingListGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Four values, with the list Guid third.
            Dim results() As Object = Me.Invoke("PollMailingListAddressCounts", New Object() {Username, Password, MailingListGUID, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the count poll.
        ''' </summary>
        Public Function BeginPollMailingListAddressCounts(ByVal Username As String, ByVal Password As String, ByVal MailingListGUID As System.Guid, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("PollMailingListAddressCounts", New Object() {Username, Password, MailingListGUID, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the count text for the polled list.
        ''' </summary>
        Public Function EndPollMailingListAddressCounts(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Requests a price estimate for an existing mailing. TotalSides is an Integer that always
        ''' goes out, 0 when not supplied.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingPriceEstimate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetMailingPriceEstimate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TotalSides As Integer, ByVal ReturnFormat As String) As String
            ' Five values, with TotalSides fourth.
            Dim results() As Object = Me.Invoke("GetMailingPriceEstimate", New Object() {Username, Password, MailingGUID, TotalSides, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the mailing estimate.
        ''' </summary>
        Public Function BeginGetMailingPriceEstimate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TotalSides As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMailingPriceEstimate", New Object() {Username, Password, MailingGUID, TotalSides, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the estimate text.
        ''' </summary>
        Public Function EndGetMailingPriceEstimate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Estimates a price with no mailing at all, from product options plus four address count
        ''' Integers. For example, 100 standard, 5 surcharge, 0 Western Europe and 2 rest-of-world
        ''' addresses are sent as four separate elements. They are not summed here. Sixteen values
        ''' go out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetPriceEstimate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetPriceEstimate(ByVal Username As String, ByVal Password As String, ByVal DocumentType As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal EnvelopeGroup As String, ByVal Copies As Integer, ByVal TotalSides As Integer, ByVal StandardAddressCount As Integer, ByVal SurchargeAddressCount As Integer, ByVal WesternEuropeAddressCount As Integer, ByVal RestOfTheWorldAddressCount As Integer, ByVal ReturnFormat As String) As String
            ' The four count Integers fill twelfth to fifteenth place. Copies and TotalSides sit
            ' just before them.
            Dim results() As Object = Me.Invoke("GetPriceEstimate", New Object() {Username, Password, DocumentType, IsMono, IsDuplex, DeliveryType, DiscountCode, MinEnvelopeSize, EnvelopeGroup, Copies, TotalSides, StandardAddressCount, SurchargeAddressCount, WesternEuropeAddressCount, RestOfTheWorldAddressCount, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same 16-value layout as GetPriceEstimate.
        ''' </summary>
        Public Function BeginGetPriceEstimate(ByVal Username As String, ByVal Password As String, ByVal DocumentType As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal EnvelopeGroup As String, ByVal Copies As Integer, ByVal TotalSides As Integer, ByVal StandardAddressCount As Integer, ByVal SurchargeAddressCount As Integer, ByVal WesternEuropeAddressCount As Integer, ByVal RestOfTheWorldAddressCount As Integer, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetPriceEstimate", New Object() {Username, Password, DocumentType, IsMono, IsDuplex, DeliveryType, DiscountCode, MinEnvelopeSize, EnvelopeGroup, Copies, TotalSides, StandardAddressCount, SurchargeAddressCount, WesternEuropeAddressCount, RestOfTheWorldAddressCount, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the estimate text.
        ''' </summary>
        Public Function EndGetPriceEstimate(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Downloads the mailing's mail pack as bytes decoded from Base64. It can yield bytes,
        ''' Nothing or an exception, never text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailPackZip", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetMailPackZip(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four values, ending with FailureReturnFormat.
            Dim results() As Object = Me.Invoke("GetMailPackZip", New Object() {Username, Password, MailingGUID, FailureReturnFormat})
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' Non-blocking form of the mail pack download, useful because the whole payload is
        ''' buffered before it returns.
        ''' </summary>
        Public Function BeginGetMailPackZip(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMailPackZip", New Object() {Username, Password, MailingGUID, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the mail pack bytes.
        ''' </summary>
        Public Function EndGetMailPackZip(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' Downloads the mailing's list as bytes. It has the same shape as GetMailPackZip, so only
        ''' the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingListZip", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function GetMailingListZip(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' Four values, the same layout as GetMailPackZip.
            Dim results() As Object = Me.Invoke("GetMailingListZip", New Object() {Username, Password, MailingGUID, FailureReturnFormat})
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' Non-blocking form of the list download.
        ''' </summary>
        Public Function BeginGetMailingListZip(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMailingListZip", New Object() {Username, Password, MailingGUID, FailureReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the list bytes.
        ''' </summary>
        Public Function EndGetMailingListZip(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Byte())
        End Function

        ''' <summary>
        ''' Calls a service operation chosen at run time by the MethodName string, with its
        ''' arguments in the Properties array instead of fixed parameters. The class-level
        ''' XmlInclude gives the serializer the ExtendedProperty array type. A Nothing array is
        ''' allowed by the signature and is passed as is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ExtendedCall", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ExtendedCall(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal Properties() As ExtendedProperty, ByVal ReturnFormat As String) As String
            ' Five values, with the Properties array fourth.
            Dim results() As Object = Me.Invoke("ExtendedCall", New Object() {Username, Password, MethodName, Properties, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same five-value layout. The array is serialized when BeginInvoke builds the request, so
        ''' changing its contents after this call returns does not alter what was sent.
        ''' </summary>
        Public Function BeginExtendedCall(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal Properties() As ExtendedProperty, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExtendedCall", New Object() {Username, Password, MethodName, Properties, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the reply text for the run-time chosen operation.
        ''' </summary>
        Public Function EndExtendedCall(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Asks the service to describe the operation named in MethodName. This lets a caller learn
        ''' what ExtendedCall expects for that name before building its Properties array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ExtendedCallDefinition", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>
        Public Function ExtendedCallDefinition(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal ReturnFormat As String) As String
            ' Four values: credentials, MethodName and ReturnFormat.
            Dim results() As Object = Me.Invoke("ExtendedCallDefinition", New Object() {Username, Password, MethodName, ReturnFormat})
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Non-blocking form of the definition request.
        ''' </summary>
        Public Function BeginExtendedCallDefinition(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal ReturnFormat As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ExtendedCallDefinition", New Object() {Username, Password, MethodName, ReturnFormat}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the definition text for the call begun by BeginExtendedCallDefinition.
        ''' </summary>
        Public Function EndExtendedCallDefinition(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

    End Class

End Namespace
