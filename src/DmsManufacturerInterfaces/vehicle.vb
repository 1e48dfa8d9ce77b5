' Maps a vehicle element for XmlSerializer with an empty namespace. The array fields are written
' as repeated id, colorcombination and option elements without wrappers, and status starts at
' vehicleStatus.[new].
Imports System.ComponentModel
Imports System.Xml.Serialization

<XmlType([Namespace]:=""), XmlRoot([Namespace]:="", IsNullable:=False)> _
Public Class vehicle
    Inherits Object

    <XmlElement("id")> _
    Public id() As id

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
    ''' Not created with the vehicle, so a Nothing odometer or price writes no element.
    ''' </summary>
    Public odometer As odometer

    <XmlElement("colorcombination")> _
    Public colorcombination() As colorcombination

    ''' <summary>
    ''' Held as plain text here, unlike the structured imagetag class.
    ''' </summary>
    Public imagetag As String

    Public price As price

    Public pricecomments As String

    <XmlElement("option")> _
    Public [option]() As [option]

    Public finance As finance

    Public comments As String

    <XmlAttribute()> _
    Public interest As String

    <XmlAttribute(), _
     DefaultValue(0)> _
    Public status As vehicleStatus = vehicleStatus.[new]

    End Class
