' Maps an XML document onto plain classes for XmlSerializer. The root adf holds repeated prospect
' elements, and each prospect nests ids, vehicles, a customer, a vendor and a provider, which in
' turn share the contact, name, email, phone and address shapes. Every class carries an
' empty-namespace XmlType and XmlRoot, so elements match only when they have no namespace, and any
' class can also be serialized on its own as a document root. Fields with no attribute become
' child elements named exactly as the field, in declaration order; XmlAttribute fields become
' attributes, and XmlText fields take the element's inner text.
Imports System.Xml.Serialization
Imports System.Web
Imports System.Net.Mail
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Xml
Imports System.Data.SqlClient
Imports System.Web.Services

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class adf
    ''' <summary>
    ''' XmlElement on an array writes each prospect as a repeated sibling &lt;prospect&gt; element
    ''' directly under the root, with no wrapping list element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("prospect")> _
    Public prospect() As prospect
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class prospect
    <System.Xml.Serialization.XmlElementAttribute("id")> _
    Public id() As id

    Public requestdate As String
    <System.Xml.Serialization.XmlElementAttribute("vehicle")> _
    Public vehicle() As vehicle

    Public customer As customer

    Public vendor As vendor

    Public provider As provider
    ''' <summary>
    ''' Read from the status attribute on the &lt;prospect&gt; element itself, not from a child
    ''' element, even though it is declared after the child fields.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public status As String

End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class id
    <System.Xml.Serialization.XmlAttributeAttribute()> _
   Public sequence As String
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public source As String

    ''' <summary>
    ''' Holds the text inside &lt;id&gt;, e.g. &lt;id sequence="1" source="x"&gt;42&lt;/id&gt; gives
    ''' sequence "1", source "x" and Value "42".
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Value As String
End Class


<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class provider

    <System.Xml.Serialization.XmlElement("id")> _
Public id() As id

    Public name As name

    Public service As String

    Public url As String

    Public email As email

    Public phone As phone
    Public contact As contact
   ''' <summary>
   ''' Unlike name.type, this is a child element &lt;type&gt;, because it has no XmlAttribute.
   ''' </summary>
   Public type As String
End Class
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class name

    <System.Xml.Serialization.XmlAttributeAttribute()> _
   Public part As String

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public type As String

    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Value As String
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class email

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public preferredcontact As String

    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Value As String
End Class
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class phone

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public type As String

    <System.Xml.Serialization.XmlAttributeAttribute()> _
Public time As String

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public preferredcontact As String

    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Value As String
End Class
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class contact
    ''' <summary>
    ''' A contact may carry several &lt;name&gt; elements, each told apart by its part and type
    ''' attributes, but only one email, phone and address.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("name")> _
Public name() As name
    <System.Xml.Serialization.XmlElement("email")> _
Public email As email
    <System.Xml.Serialization.XmlElement("phone")> _
Public phone As phone
    Public address As address
End Class
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class address

    ''' <summary>
    ''' Each address line is its own &lt;street&gt; element, told apart by its line attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("street")> _
Public street() As street

    Public apartment As String

    Public city As String

    Public regioncode As String

    Public postalcode As String

    Public country As String

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public type As String
End Class
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class street

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public line As String

    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Value As String
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class vendor

    <System.Xml.Serialization.XmlElement("id")> _
Public id() As id

    Public vendorname As String

    Public url As String

    Public contact As contact

End Class
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class customer
    ''' <summary>
    ''' Declared before id, so a serialized customer writes &lt;contact&gt; ahead of its &lt;id&gt;
    ''' elements.
    ''' </summary>
    Public contact As contact
    <System.Xml.Serialization.XmlElement("id")> _
Public id() As id
    Public timeframe As String
    Public comments As String


End Class
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class balance

    ''' <summary>
    ''' When type equals the DefaultValue, XmlSerializer leaves the attribute out on output. When
    ''' the attribute is missing on input, the field keeps its initializer. Both are
    ''' balanceType.finance, so an omitted attribute reads back as the value that was written.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(), System.ComponentModel.DefaultValueAttribute(balanceType.finance)> _
    Public type As balanceType = balanceType.finance

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public currency As String

    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Value As String
End Class

<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class amount

    ''' <summary>
    ''' Same pairing as balance.type. If the DefaultValue and the initializer differed, an omitted
    ''' attribute would read back as a different value from the one written. The same holds for
    ''' limit below.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(), System.ComponentModel.DefaultValueAttribute(amountType.total)> _
    Public type As amountType = amountType.total

    <System.Xml.Serialization.XmlAttributeAttribute(), System.ComponentModel.DefaultValueAttribute(amountLimit.maximum)> _
    Public limit As amountLimit = amountLimit.maximum

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public currency As String

    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Value As String
End Class
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:=""), System.Xml.Serialization.XmlRootAttribute([Namespace]:="", IsNullable:=False)> _
Public Class finance

    Public method As String
    ''' <summary>
    ''' Several &lt;amount&gt; elements may appear, each told apart by its type, limit and currency
    ''' attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("amount")> _
    Public amount() As amount

    Public balance As balance
End Class
