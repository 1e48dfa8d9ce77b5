Partial Public Class frmNewMarketingBuildCampaign

    ' Positions in the Mailshot criteria record that the campaign builder writes by name. The
    ' numbers are those frmNewMarketingSelectAdditionalSelectionMode writes for the same criteria:
    ' Mailshot 16 (surname) / 15 (postcode) / 5 (enquiry source) / 13 (model code) value 1, their
    ' "=" comparison in 45 (whole attribute) / 35 / 43 value 1, telephone 17.33, registration year
    ' and number 17.1 and 17.2, branches 17.31, finance company 18 (appended, -1).

    Private Enum CORRESPONDENCE_DETAILS
        PostcodeType = 0
        Surname = 1
        Postcode = 1
        EnquirySourceCode = 1
        EnquirySourceCodeType = 1
        TelNo = 33
    End Enum

    Private Enum VEHICLE
        ModelCode = 1
        ModelType = 1
        RegistrationYear = 1
        RegistrationNo = 2
    End Enum

    Private Enum SEARCH_SET_INSPECTION_DETAILS
        allBranches = 17
    End Enum

    Private Enum BRANCHES
        BranchNo = 31
    End Enum

    Private Enum SEARCH_SET_FINANCE_DETAILS
        vehicleFinanceCoRequired = 18
    End Enum

    Private Enum FINANCE_DETAILS
        FinanceCoId = -1
    End Enum

End Class
