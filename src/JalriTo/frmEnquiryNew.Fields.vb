Partial Public Class frmEnquiryNew

    ''' <summary>
    ''' Attribute numbers of the Enquiry record used by name: EnquirySource 4 (its sub-source list is
    ''' keyed by it), RegistrationNo 13 (the vehicle of interest), CwReferenceNo 118 (the Codeweaver
    ''' finance data frmCodeweaver works on), ProposalCapId 120 (finance proposal), CIS 123 (the
    ''' customer information sheet).
    ''' </summary>
    Private Enum EnquiryFields
        EnquirySource = 4
        RegistrationNo = 13
        CwReferenceNo = 118
        ProposalCapId = 120
        CIS = 123
    End Enum

End Class
