' Defines the data shapes for XML messages about lead activities, field-level lead updates and the
' responses to each. The two root classes clear the XML namespace, so their elements are written
' without qualification.
Imports System.Xml.Serialization

<XmlType(Namespace:="")>
Public Class Activity
    Public LeadId As String
    Public VendorDispositionCode As String
    Public TypeId As String
    Public Details As String
    Public SalesRepresentative As String
    Public ActivityDate As String
    Public AssociatedLeadID As String
End Class
Public Class Response
    Public LeadId As String
    Public VendorDispositionCode As String
    Public Successful As String
    Public LeadDispositionId As String
    Public Position As String
End Class

<XmlRoot(Namespace:="", IsNullable:=False)>
Public Class LeadUpdates
    ''' <summary>
    ''' Each array entry is written as a repeated Update element directly under the root, with no
    ''' wrapping array element.
    ''' </summary>
    <XmlElement("Update")>
    Public Update() As Update
End Class
Public Class Update
    Public LeadId As String
    Public Field As String
    Public Value As String
    Public Modified As DateTime
End Class

<XmlRoot(Namespace:="", IsNullable:=False)>
Public Class FgaLeadUpdateResponses

    ''' <summary>
    ''' Each array entry becomes a sibling UpdateResponse element under the root.
    ''' </summary>
    <XmlElement("UpdateResponse")>
    Public UpdateResponse() As FgaUpdateResponseItem
End Class

Public Class FgaUpdateResponseItem
    Public LeadId As String
    Public ResponseCode As String
    Public Position As String

    ''' <summary>
    ''' Numbering starts at 1, so UnknownLead is 2, DataFormatError is 3 and UnspecifiedError is 4.
    ''' </summary>
    Public Enum LeadUpdateResponseCode
        Successful = 1
        UnknownLead
        DataFormatError
        UnspecifiedError
    End Enum

End Class


Public Class ActivityRepsonse
    Public LeadId As String
    Public VendorDispositionCode As String
    Public Successful As Boolean
    Public LeadDispositionId As String
    Public Position As String
End Class
