' Defines an XML-serializable model of a disposition message that carries a lead in an ADF-style
' prospect tree, plus a method that renders the whole message as a UTF-8 XML string. A caller
' builds a DispositionMessage, attaches a Leads/Adf/Prospect tree and the update and activity
' arrays, then calls ToXmlString. XmlSerializer walks the public fields, so field names become
' element names and the attributes decide whether a value is written as an attribute, as text or
' as repeated elements. The constructors of Adf, Customer, Provider and Vendor fill in the fixed
' parts of their subtrees, and Utils supplies the timestamp that Adf stamps on the prospect.
Imports System.IO
Imports System.Xml.Serialization

Namespace DmsAdf
''' <summary>
''' The root element takes the class name, DispositionMessage, with an empty namespace.
''' </summary>
<Serializable(), XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class DispositionMessage
    Public CrmId As String
    Public SecurityCode As String
    Public Leads As Leads
    ''' <summary>
    ''' Written as a LeadUpdates wrapper element holding one Update child per array entry;
    ''' Activities below follows the same pattern with Activity children.
    ''' </summary>
    <XmlArrayItem("Update", IsNullable:=False)> _
    Public LeadUpdates() As Update
    <XmlArrayItem("Activity", IsNullable:=False)> _
    Public Activities() As Activity

    ''' <summary>
    ''' Serializes Me into an in-memory UTF-8 buffer and decodes those bytes back to a String. Any
    ''' exception in these steps is caught, and the empty string set before the Try is returned
    ''' instead.
    ''' </summary>
    Public Function ToXmlString() As String
        Dim b As String = ""
        Try
            Dim ms As New System.IO.MemoryStream
            Dim x As New System.Xml.Serialization.XmlSerializer(GetType(DispositionMessage))
            ' Passing False to UTF8Encoding writes no byte-order mark, so the decoded string
            ' starts directly with the XML declaration.
            Dim xmlTextWriter As New System.Xml.XmlTextWriter(ms, New System.Text.UTF8Encoding(False))
            x.Serialize(xmlTextWriter, Me)
            ' BaseStream is the MemoryStream passed to the writer above, so ToArray reads what
            ' Serialize wrote into it.
            ms = CType(xmlTextWriter.BaseStream, System.IO.MemoryStream)
            b = Me.UTF8ByteArrayToString(ms.ToArray())
        Catch
        End Try
        Return b
    End Function

    Protected Function UTF8ByteArrayToString(ByVal characters() As Byte) As String
        Dim encoding As New System.Text.UTF8Encoding
        Dim constructedString As String = encoding.GetString(characters)
        Return (constructedString)
    End Function
End Class


Public Class Leads
    Public adf As Adf
End Class

Public Class Adf
    Const _PROSPECTIDSOURCE = "CRM"
    Public prospect As Prospect

    Public Sub New()
        ' Null Constructor
    End Sub

    ''' <summary>
    ''' Builds a prospect whose id element carries sequence "1", source "CRM" and the enquiry number
    ''' as its text. It also stamps requestdate with the current UTC time, so a later Serialize
    ''' emits both values without further setup.
    ''' </summary>
    Public Sub New(ByVal EnquiryNumber As String)
        Prospect = New Prospect
        Prospect.id = New ID
        With Prospect.id
            .sequence = "1"
            .source = _PROSPECTIDSOURCE
            .value = EnquiryNumber
        End With

        ' Establish Request datestamp
        Prospect.requestdate = Utils.CurrentTimeStampAdf()
    End Sub
End Class

Public Class Activity
    Public LeadId As String
    Public VendorDispositionCode As String
    Public TypeId As String
    Public Details As String
    Public SalesRepresentative As String
    Public ActivityDate As String
    Public AssociatedLeadID As String
    Public Sub New()
        ' Null Constructor
    End Sub
    ''' <summary>
    ''' Sets only LeadId; the other activity fields stay Nothing, and the serializer leaves them
    ''' out.
    ''' </summary>
    Public Sub New(ByVal LeadId As String)
        Me.LeadId = LeadId
    End Sub
End Class

Public Class Update
    Public LeadId As String
    Public Field As String
    Public Value As String
    Public Modified As String
End Class

Public Class Prospect
    Public id As ID
    Public requestdate As String
    ''' <summary>
    ''' XmlElement on an array writes one vehicle element per entry directly under prospect, with no
    ''' wrapper element.
    ''' </summary>
    <XmlElement("vehicle")>
    Public vehicle As Vehicle()
    Public customer As Customer
    Public vendor As Vendor
    Public provider As Provider
    <XmlAttribute("status")>
    Public status As String
End Class

Public Class ID
    <XmlAttribute("sequence")>
    Public sequence As String
    <XmlAttribute("source")>
    Public source As String
    ''' <summary>
    ''' XmlText makes Value the element's text content, while sequence and source become attributes,
    ''' for example sequence="1" source="CRM" around the enquiry number.
    ''' </summary>
    <XmlText()>
    Public Value As String
End Class

Public Class Vehicle
    Public year As String
    Public make As String
    Public model As String
    Public vin As String
    Public stock As String
    Public trim As String
    Public doors As String
    Public bodystyle As String
    Public transmission As String
    ''' <summary>
    ''' Created with the vehicle, so an odometer element is always written, even when it is empty.
    ''' The price field below is handled the same way.
    ''' </summary>
    Public odometer As New Odometer
    Public condition As String
    <XmlElement("colorcombination")>
    Public colorcombination As Colorcombination()
    Public imagetag As Imagetag
    Public price As New Price
    Public pricecomments As String
    <XmlElement("option")>
    Public [option] As [Option]()
    Public finance As Finance
    Public comments As String

    <XmlAttribute("interest")>
    Public interest As String
    <XmlAttribute("status")>
    Public status As String
End Class

Public Class Odometer
    <XmlAttribute("status")>
    Public status As String
    <XmlAttribute("units")>
    Public units As String
    <XmlText()>
    Public Value As String
End Class

Public Class Colorcombination
    Public interiorcolor As String
    Public exteriorcolor As String
    Public preference As String
End Class

Public Class Imagetag
    <XmlAttribute("width")>
    Public width As String
    <XmlAttribute("height")>
    Public height As String
    <XmlAttribute("alttext")>
    Public alttext As String
    <XmlText()>
    Public Value As String
End Class

Public Class Price
    <XmlAttribute("type")>
    Public type As String
    <XmlAttribute("currency")>
    Public currency As String
    <XmlText()>
    Public Value As String
End Class

Public Class [Option]
    Public optionname As String
    Public weighting As String
    Public price As Price
    Public stock As String
    Public manufacturercode As String
End Class

Public Class Finance
    Public balance As Balance
    <XmlElement("amount")>
    Public amount As Amount()
    <XmlAttribute("method")>
    Public method As String
End Class

Public Class Balance
    <XmlAttribute("type")>
    Public type As String
    <XmlAttribute("currency")>
    Public currency As String
    <XmlText()>
    Public Value As String
End Class

Public Class Amount
    <XmlAttribute("type")>
    Public type As String
    <XmlAttribute("limit")>
    Public limit As String
    <XmlAttribute("currency")>
    Public currency As String
    <XmlText()>
    Public Value As String
End Class

Public Class Customer
    Public contact As Contact
    Public id As ID
    Public comments As String

    Public Sub New()
        ' Null Constructor
    End Sub

    ''' <summary>
    ''' Fills comments and builds contact.name from the customer type. Only an individual gets first
    ''' and last name parts, plus an optional title. Any other type gets a single business name
    ''' built from FirstName alone, and LastName and Title are ignored.
    ''' </summary>
    Public Sub New(ByVal FirstName As String,
                   ByVal LastName As String,
                   ByVal CustType As String,
                   ByVal CustomerComments As String,
                   ByVal Title As String)

        Me.comments = CustomerComments

        contact = New Contact
        ' The match ignores case, so "individual" and "Individual" both take this branch. CustType
        ' must not be Nothing, or ToUpper throws.
        If CustType.ToUpper.Equals("INDIVIDUAL") Then
            Dim cName1 As New Name
            Dim cName2 As New Name

            cName1.part = "first"
            cName1.type = "individual"
            cName1.value = FirstName

            cName2.part = "last"
            cName2.type = "individual"
            cName2.value = LastName

            ' In VB, Nothing compares equal to "", so a missing title also falls to the two-part
            ' branch. A title of "Mr" yields the parts in order: title, first, last.
            If Title <> "" Then
                Dim o As New Name
                o.part = "title"
                o.type = "individual"
                o.value = Title

                Me.contact.name = New Name() {o, cName1, cName2}
            Else
                Me.contact.name = New Name() {cName1, cName2}
            End If
        Else
            ' The full business name is taken from FirstName.
            Dim cName As New Name
            cName.part = "full"
            cName.type = "business"
            cName.value = FirstName
            contact.name = New Name() {cName}
        End If
    End Sub
End Class

Public Class Contact
    <XmlElement("name")>
    Public name As Name()
    Public email As Email
    <XmlElement("phone")>
    Public phone As Phone()
    Public address As Address
End Class

Public Class Street
    <XmlAttribute("line")>
    Public line As String
    <XmlText>
    Public Value As String
End Class

Public Class Address
    <XmlElement("street")>
    Public street As Street()
    Public city As String
    Public regioncode As String
    Public postalcode As String
    Public country As String
    <XmlAttribute("type")>
    Public type As String
End Class

Public Class Phone
    <XmlAttribute("preferredcontact")>
    Public preferredcontact As String
    <XmlAttribute("type")>
    Public type As String
    <XmlAttribute("time")>
    Public time As String
    <XmlText>
    Public Value As String
End Class

Public Class Email
    <XmlAttribute("preferredcontact")>
    Public preferredcontact As String
    <XmlText>
    Public Value As String
End Class

Public Class Name
    <XmlAttribute("type")>
    Public type As String
    <XmlAttribute("part")>
    Public part As String
    <XmlText>
    Public Value As String
End Class

Public Class Provider
    Public id As ID
    Public name As Name
    Public type As String
    Public url As String
    Public service As String
    Public email As String
    ''' <summary>
    ''' Int64 is a value type with no matching Specified flag, so a phone element is always written,
    ''' as 0 when the field was never set.
    ''' </summary>
    Public phone As Int64
    Public contact As Contact

    Public Sub New()
        ' Null Constructor
    End Sub

    ''' <summary>
    ''' Sets only a full name part; name.type stays Nothing, so no type attribute is written.
    ''' </summary>
    Public Sub New(ByVal ProviderName As String)
        name = New Name
        With name
            .part = "full"
            .value = ProviderName
        End With
    End Sub
End Class

Public Class Vendor
    Public id As ID
    Public vendorname As String
    Public url As String
    Public contact As Contact

    Public Sub New()
        ' Null Constructor
    End Sub

    ''' <summary>
    ''' Builds the dealer's id, name, two-line address and a single contact. The contact's name,
    ''' phone and email all come from ContactSurname, which must split into at least three parts.
    ''' </summary>
    Public Sub New(ByVal DealerName As String,
                   ByVal DealerCode As String,
                   ByVal ContactFirstname As String,
                   ByVal ContactSurname As String,
                   ByVal AddressLine1 As String,
                   ByVal AddressLine2 As String,
                   ByVal City As String,
                   ByVal Postcode As String)

        id = New ID
        With id
            .source = "fiat-uk-dealer-code"
            .value = DealerCode
        End With

        vendorname = DealerName

        contact = New Contact

        contact.address = New Address
        ' New Street(1) creates a two-element array, indices 0 and 1, tagged as lines "1" and "2".
        contact.address.street = New Street(1) {New Street, New Street}
        With contact.address.street(0)
            .line = "1" : .value = AddressLine1
        End With
        With contact.address.street(1)
            .line = "2" : .value = AddressLine2
        End With

        contact.address.city = City
        contact.address.postalcode = Postcode

        Dim cName As New Name
        cName.part = "full"
        ' ContactSurname is split on DorleVo.clsDmsData.VM: part 0 is the contact name, part 1 the
        ' phone and part 2 the email. Fewer than three parts throws IndexOutOfRangeException in
        ' the constructor.
        cName.value = ContactSurname.Split(DorleVo.clsDmsData.VM)(0)
        contact.name = New Name() {cName}

        Dim cPhone As New Phone
        cPhone.time = "day"
        cPhone.type = "voice"
        cPhone.value = ContactSurname.Split(DorleVo.clsDmsData.VM)(1)
        contact.phone = New Phone() {cPhone}

        contact.email = New Email
        contact.email.value = ContactSurname.Split(DorleVo.clsDmsData.VM)(2)
    End Sub
End Class

Public Class Utils
    ''' <summary>
    ''' Formats the current UTC time as year-month-dayThour:minute:second. Each field is
    ''' zero-padded, so 9:05:07 becomes 09:05:07, and no time-zone suffix is added.
    ''' </summary>
    Public Shared Function CurrentTimeStampAdf() As String
        Dim dtUtc As DateTime = DateTime.UtcNow
        Dim st As String = dtUtc.Year.ToString("0000") + "-" +
                    dtUtc.Month.ToString("00") + "-" +
                    dtUtc.Day.ToString("00") + "T" +
                    dtUtc.Hour.ToString("00") + ":" +
                    dtUtc.Minute.ToString("00") + ":" +
                    dtUtc.Second.ToString("00")

        Return st
    End Function

End Class
End Namespace
