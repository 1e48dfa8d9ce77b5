' The DocMail postal-mailing web service client (DMWS) of this part: the operations the part calls,
' in the shape of the generated proxy of the service (binding DMWSSoap, LiveAutoAPI namespace).
' Its address is the My.Settings entry JalriTo_com_cfhdocmail_test_DMWS (default: https://www.cfhdocmail.com/TestAPI2/DMWS.asmx).
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.cfhdocmail.test

    ''' <summary>
    ''' Sends the DocMail mailing operations to a web service as synchronous SOAP calls over HTTP,
    ''' with one public method per service operation. Each method puts its arguments into an object
    ''' array and passes it, with the operation name, to the inherited Invoke. It then returns the
    ''' first element of the reply, cast to the method's declared type. The client holds no session:
    ''' credentials go in every request, and calls on an existing mailing name that mailing by its
    ''' MailingGUID. The endpoint is read from application settings when an instance is built. The
    ''' XmlInclude of ExtendedProperty arrays lets the serializer write the Properties argument of
    ''' ExtendedCall.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="DMWSSoap", [Namespace]:="https://www.cfhdocmail.com/LiveAutoAPI/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExtendedProperty()))>  _
    Public Class DMWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Public Sub New()
            MyBase.New()
            ' Every operation on this instance goes to the address read from settings here.
            ' Assigning Url later on the instance sends that instance's calls elsewhere.
            Me.Url = My.MySettings.Default.JalriTo_com_cfhdocmail_test_DMWS
        End Sub

        ''' <summary>
        ''' The first argument becomes the SOAPAction header. Wrapped means the arguments are
        ''' written as child elements of a CreateMailing element in the LiveAutoAPI namespace, each
        ''' element named after its VB parameter. Renaming a parameter therefore changes the element
        ''' the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CreateMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateMailing(ByVal Username As String, ByVal Password As String, ByVal CustomerApplication As String, ByVal ProductType As String, ByVal MailingName As String, ByVal MailingDescription As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal CourierDeliveryToSelf As Boolean, ByVal DespatchASAP As Boolean, ByVal DespatchDate As Date, ByVal AddressNamePrefix As String, ByVal AddressNameFormat As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal ReturnFormat As String) As String
            ' Invoke matches array values to the method's parameters by position. Swapping IsMono
            ' and IsDuplex here would send each value under the other's element. Boolean and Date
            ' parameters are value types, so they are always written: DespatchDate still goes out
            ' when DespatchASAP is True.
            Dim results() As Object = Me.Invoke("CreateMailing", New Object() {Username, Password, CustomerApplication, ProductType, MailingName, MailingDescription, IsMono, IsDuplex, DeliveryType, CourierDeliveryToSelf, DespatchASAP, DespatchDate, AddressNamePrefix, AddressNameFormat, DiscountCode, MinEnvelopeSize, ReturnFormat})
            ' The reply string is handed back unparsed, so callers must read whatever layout the
            ' service returns.
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddSelf", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddSelf(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' The mailing is picked out only by the Guid, which is written as its text form. A
            ' Guid from a different mailing acts on that other mailing.
            Dim results() As Object = Me.Invoke("AddSelf", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' The DataType base64Binary on FileData makes the serializer send the bytes as base64
        ''' text. Every 3 bytes become 4 characters, so a 3000-byte template travels as 4000
        ''' characters inside the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddTemplateFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTemplateFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TemplateName As String, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal DocumentType As String, ByVal AddressedDocument As Boolean, ByVal AddressFontCode As String, ByVal TemplateType As String, ByVal BackgroundName As String, ByVal CanBeginOnBack As Boolean, ByVal NextTemplateCanBeginOnBack As Boolean, ByVal ProtectedAreaPassword As String, ByVal EncryptionPassword As String, ByVal BleedSupplied As Boolean, ByVal Copies As Integer, ByVal Instances As Integer, ByVal InstancePageNumbers As String, ByVal CycleInstancesOnCopies As Boolean, ByVal ReturnFormat As String) As String
            ' The array order follows the signature exactly. Copies and Instances are Integers and
            ' always sent, so a caller that leaves them at zero sends 0 rather than omitting them.
            Dim results() As Object = Me.Invoke("AddTemplateFile", New Object() {Username, Password, MailingGUID, TemplateName, FileName, FileData, DocumentType, AddressedDocument, AddressFontCode, TemplateType, BackgroundName, CanBeginOnBack, NextTemplateCanBeginOnBack, ProtectedAreaPassword, EncryptionPassword, BleedSupplied, Copies, Instances, InstancePageNumbers, CycleInstancesOnCopies, ReturnFormat})
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/AddMailingListFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailingListFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal FileData() As Byte, ByVal DataFormat As String, ByVal HasHeaders As Boolean, ByVal SheetName As String, ByVal MappingDelimiter As String, ByVal MappingFixedWidthChars As String, ByVal MappingName As String, ByVal ReturnFormat As String) As String
            ' The list file and its mapping settings (delimiter, fixed widths, mapping name,
            ' headers flag) go in the same request. One call both uploads the data and describes
            ' how to read it.
            Dim results() As Object = Me.Invoke("AddMailingListFile", New Object() {Username, Password, MailingGUID, FileName, FileData, DataFormat, HasHeaders, SheetName, MappingDelimiter, MappingFixedWidthChars, MappingName, ReturnFormat})
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ProcessMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal CustomerApplication As String, ByVal Submit As Boolean, ByVal PartialProcess As Boolean, ByVal MaxPriceExVAT As Double, ByVal POReference As String, ByVal PaymentMethod As String, ByVal SkipPreviewImageGeneration As Boolean, ByVal EmailSuccessList As String, ByVal EmailErrorList As String, ByVal HttpPostOnSuccess As String, ByVal HttpPostOnError As String, ByVal ReturnFormat As String) As String
            ' MaxPriceExVAT is a Double and is written as an xs:double. Submit, PartialProcess and
            ' SkipPreviewImageGeneration are always sent, as false when the caller passes False.
            Dim results() As Object = Me.Invoke("ProcessMailing", New Object() {Username, Password, MailingGUID, CustomerApplication, Submit, PartialProcess, MaxPriceExVAT, POReference, PaymentMethod, SkipPreviewImageGeneration, EmailSuccessList, EmailErrorList, HttpPostOnSuccess, HttpPostOnError, ReturnFormat})
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetStatus", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatus(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' Invoke blocks the calling thread until the reply arrives or the protocol's Timeout
            ' lapses. Calling this from a UI thread freezes that thread while the status is
            ' fetched.
            Dim results() As Object = Me.Invoke("GetStatus", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Unlike the other operations, this one returns raw bytes. Only the failure format is
        ''' chosen by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetProofFile", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProofFile(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal FailureReturnFormat As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The serializer decodes the base64 text of the reply back into bytes before the cast
            ' below, so the caller gets the file content directly.
            Dim results() As Object = Me.Invoke("GetProofFile", New Object() {Username, Password, MailingGUID, FailureReturnFormat})
            Return CType(results(0),Byte())
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/CancelMailing", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelMailing(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal ReturnFormat As String) As String
            ' A SOAP fault from the service raises SoapException from Invoke, and transport
            ' failures raise WebException. Nothing here catches either, so both reach the caller.
            Dim results() As Object = Me.Invoke("CancelMailing", New Object() {Username, Password, MailingGUID, ReturnFormat})
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' Needs no MailingGUID: the request names only the credentials and an AccountType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetBalance", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBalance(ByVal Username As String, ByVal Password As String, ByVal AccountType As String, ByVal ReturnFormat As String) As String
            Dim results() As Object = Me.Invoke("GetBalance", New Object() {Username, Password, AccountType, ReturnFormat})
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetPriceEstimate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPriceEstimate(ByVal Username As String, ByVal Password As String, ByVal DocumentType As String, ByVal IsMono As Boolean, ByVal IsDuplex As Boolean, ByVal DeliveryType As String, ByVal DiscountCode As String, ByVal MinEnvelopeSize As String, ByVal EnvelopeGroup As String, ByVal Copies As Integer, ByVal TotalSides As Integer, ByVal StandardAddressCount As Integer, ByVal SurchargeAddressCount As Integer, ByVal WesternEuropeAddressCount As Integer, ByVal RestOfTheWorldAddressCount As Integer, ByVal ReturnFormat As String) As String
            ' All four address counts are Integers and always sent. Pricing 100 standard addresses
            ' and no others sends 100, 0, 0, 0 in that element order.
            Dim results() As Object = Me.Invoke("GetPriceEstimate", New Object() {Username, Password, DocumentType, IsMono, IsDuplex, DeliveryType, DiscountCode, MinEnvelopeSize, EnvelopeGroup, Copies, TotalSides, StandardAddressCount, SurchargeAddressCount, WesternEuropeAddressCount, RestOfTheWorldAddressCount, ReturnFormat})
            Return CType(results(0),String)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/GetMailingPriceEstimate", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMailingPriceEstimate(ByVal Username As String, ByVal Password As String, ByVal MailingGUID As System.Guid, ByVal TotalSides As Integer, ByVal ReturnFormat As String) As String
            ' Estimates an existing mailing by its Guid. TotalSides is the only size figure the
            ' caller supplies.
            Dim results() As Object = Me.Invoke("GetMailingPriceEstimate", New Object() {Username, Password, MailingGUID, TotalSides, ReturnFormat})
            Return CType(results(0),String)
        End Function

        ''' <summary>
        ''' The SOAP operation is always ExtendedCall. MethodName and the Properties array travel
        ''' inside it as ordinary data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.cfhdocmail.com/LiveAutoAPI/ExtendedCall", RequestNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", ResponseNamespace:="https://www.cfhdocmail.com/LiveAutoAPI/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExtendedCall(ByVal Username As String, ByVal Password As String, ByVal MethodName As String, ByVal Properties() As ExtendedProperty, ByVal ReturnFormat As String) As String
            ' The Properties array is written through the ExtendedProperty() XmlInclude declared
            ' on the class.
            Dim results() As Object = Me.Invoke("ExtendedCall", New Object() {Username, Password, MethodName, Properties, ReturnFormat})
            ' As in every operation here, the single reply value is cast to String. With Option
            ' Strict Off, a missing value comes back as Nothing rather than raising an error.
            Return CType(results(0),String)
        End Function

    End Class

End Namespace
