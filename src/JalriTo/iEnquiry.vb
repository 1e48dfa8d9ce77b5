Imports System.Threading.Tasks

''' <summary>
''' The enquiry form as Enquiry and frmOpenEnquiries hold it: frmEnquiryNew or frmEnquiry,
''' whichever ReturnEnquiry picks by licence.
''' </summary>
Public Interface iEnquiry
    Event EnquirySaved()
    Property EnquiryNo As String
    Property Customer As String
    Property Manager As Boolean
    WriteOnly Property EnqReadOnly As Boolean
    Sub CreateEnquiry()
    Function CreateEnquiryAsync(customerId As String, pxRegNo As String) As Task
    Sub PopulatePxDetails(pxRegNo As String)
    Sub Show()
    Sub ShowDialog()
    Sub Dispose()
End Interface
