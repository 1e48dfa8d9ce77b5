' Defines the shapes XmlSerializer uses to read the outgoing lead request and the service's reply.
' Their public fields are named exactly like the elements Reef writes. Data mirrors the string
' that BuildXmlData and SecurityInfo assemble, and LeadSubmissionResponse is filled from what
' submitLead returns.
Imports System.Xml.Serialization

''' <summary>
''' The root element name defaults to the class name, matching the &lt;Data&gt; tag from XmlHeader;
''' the empty namespace matches the unqualified tags in that string.
''' </summary>
<XmlRoot([Namespace]:="", IsNullable:=False)> _
Public Class Data
    Public Identity As DataIdentity
    Public Lead As DataLead
End Class

Public Class DataIdentity
    Public VendorID As String
    Public DealerID As String
    Public Checksum As String
End Class

Public Class DataLeadAppointment
    Public AppointmentDate As String
    Public AppointmentNotes As String
End Class

Public Class DataLeadPartEx
    Public pxregno As String
    Public pxmileage As String
End Class

Public Class DataLeadVehicle
    ''' <summary>
    ''' Element names are case-sensitive, so these lowercase field names must stay in step with the
    ''' tags written in BuildXmlData.
    ''' </summary>
    Public regno As String
    Public newused As String
    Public make As String
    Public model As String
    Public derivative As String
    Public fuel As String
    Public colour As String
End Class

Public Class DataLeadCustomerMarketing
    Public methodofcontact As String
    Public sourceofenquiry As String
End Class

Public Class DataLeadCustomerDpa
    Public dpapostal As String
    Public dpasms As String
    Public dpatel As String
    Public dpaemail As String
End Class

Public Class DataLeadCustomerAddress
    Public address1 As String
    Public address2 As String
    Public city As String
    Public county As String
    Public postcode As String
End Class

Public Class DataLeadCustomer
    Public customertype As String
    Public title As String
    Public forename As String
    Public lastname As String
    Public companyname As String
    Public homephone As String
    Public workphone As String
    Public mobilephone As String
    Public email As String
    Public address As DataLeadCustomerAddress
    Public dpa As DataLeadCustomerDpa
    Public marketing As DataLeadCustomerMarketing
    Public message As String
End Class

Public Class DataLead
    Public DealerCode As String
    Public LeadType As String
    Public LeadSource As String
    Public LeadId As String
    Public Customer As DataLeadCustomer
    Public vehicle As DataLeadVehicle
    Public PartEx As DataLeadPartEx
    Public Appointment As DataLeadAppointment
End Class

''' <summary>
''' Filled in DeserializeResponseXml; a reply that does not fit this shape leaves Reef.Response as
''' Nothing instead of raising an error.
''' </summary>
<XmlRoot([Namespace]:="", IsNullable:=False)> _
Public Class LeadSubmissionResponse
    Public Status As LeadSubmissionResponseStatus
    Public SaveReport As LeadSubmissionResponseSaveReport
    Public Alerts As LeadSubmissionResponseAlerts
End Class

Public Class LeadSubmissionResponseStatus
    Public StatusCode As String
    Public StatusDefinition As String
End Class

Public Class LeadSubmissionResponseAlerts
    Public SMS As String
    Public Email As String
End Class

Public Class LeadSubmissionResponseSaveReportLeadStatus
    Public LeadId As String
    Public ReefId As String
    Public Status As String
End Class

Public Class LeadSubmissionResponseSaveReport
    Public LeadStatus As LeadSubmissionResponseSaveReportLeadStatus
End Class
