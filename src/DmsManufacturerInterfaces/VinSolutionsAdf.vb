' Declares XML-serializable option, price, imagetag, colorcombination and odometer types, all
' mapped to the empty namespace. Several attribute fields have a paired Specified Boolean that
' XmlSerializer checks before writing the attribute, so callers must set that flag as well as the
' value.
Imports System.ComponentModel
Imports System.Xml.Serialization

<XmlType([Namespace]:=""), XmlRoot([Namespace]:="", IsNullable:=False)> _
Public Class [option]
    Inherits Object

    Public optionname As String

    Public manufacturercode As String

    Public stock As String

    Public weighting As String

    Public price As price
End Class

<XmlType([Namespace]:=""), XmlRoot([Namespace]:="", IsNullable:=False)> _
Public Class price
    Inherits Object

    <XmlAttribute(), _
     DefaultValue(0)> _
    Public type As String

    <XmlAttribute()> _
    Public currency As String

    ''' <summary>
    ''' delta is written only when deltaSpecified is True; relativeto below works the same way with
    ''' relativetoSpecified.
    ''' </summary>
    <XmlAttribute()> _
    Public delta As priceDelta

    <XmlIgnore()> _
    Public deltaSpecified As Boolean

    <XmlAttribute()> _
    Public relativeto As priceRelativeto

    <XmlIgnore()> _
    Public relativetoSpecified As Boolean

    <XmlAttribute()> _
    Public source As String

    <XmlText()> _
    Public Value As String
End Class

<XmlType([Namespace]:=""), XmlRoot([Namespace]:="", IsNullable:=False)> _
Public Class imagetag
    Inherits Object

    <XmlAttribute()> _
    Public width As String

    <XmlAttribute()> _
    Public height As String

    <XmlAttribute()> _
    Public alttext As String

    <XmlText()> _
    Public Value As String
End Class

<XmlType([Namespace]:=""), XmlRoot([Namespace]:="", IsNullable:=False)> _
Public Class colorcombination
    Inherits Object

    ''' <summary>
    ''' XmlChoiceIdentifier makes Item appear as either exteriorcolor or interiorcolor, depending on
    ''' ItemElementName. Each instance therefore writes only one of the two.
    ''' </summary>
    <XmlElement("exteriorcolor", GetType(String)), _
     XmlElement("interiorcolor", GetType(String)), _
     XmlChoiceIdentifier("ItemElementName")> _
    Public Item As String

    <XmlIgnore()> _
    Public ItemElementName As ItemChoiceType

    ''' <summary>
    ''' These fields serialize as their own elements, separate from the Item choice above.
    ''' </summary>
    Public exteriorcolour As String

    Public interiorcolour As String

    Public preference As String
End Class

<XmlType([Namespace]:=""), XmlRoot([Namespace]:="", IsNullable:=False)> _
Public Class odometer
    Inherits Object

    ''' <summary>
    ''' status and units are emitted only when their Specified flags are True.
    ''' </summary>
    <XmlAttribute()> _
    Public status As odometerStatus

    <XmlIgnore()> _
    Public statusSpecified As Boolean

    <XmlAttribute()> _
    Public units As odometerUnits

    <XmlIgnore()> _
    Public unitsSpecified As Boolean

    <XmlText()> _
    Public Value As String
End Class
