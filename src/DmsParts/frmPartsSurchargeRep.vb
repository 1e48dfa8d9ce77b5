''' <summary>
''' Which surcharge units frmPartsSurchargeRep lists; the report type is fixed when the form is built.
''' </summary>
Public Enum SurchargeReportTypes
    CustomerUnreturned = 1
    SupplierStocked = 2
    SupplierReturned = 3
End Enum

''' <summary>
''' Written here (its own file is not in the tree): the surcharge (old unit) report the parts managers
''' toolkit and the old unit returns screen open, one window per report type. The report type goes
''' in field 2 of the parameters after the branch. The server program name is inferred.
''' </summary>
Public Class frmPartsSurchargeRep
    Inherits frmPartsReportBase

    Private ReadOnly _reportType As SurchargeReportTypes

    Public Sub New(ByVal reportType As SurchargeReportTypes)
        MyBase.New("WIN.PARTS.SURCHARGE.REPORT", SurchargeHeading(reportType))
        _reportType = reportType
    End Sub

    Private Shared Function SurchargeHeading(ByVal reportType As SurchargeReportTypes) As String
        Select Case reportType
            Case SurchargeReportTypes.SupplierStocked
                Return "Surcharge Units In Stock"
            Case SurchargeReportTypes.SupplierReturned
                Return "Surcharge Units Returned To Supplier"
            Case Else
                Return "Surcharge Units Outstanding With Customers"
        End Select
    End Function

    Protected Overrides Sub SetParameters()
        dms.data("tmp", 2, 0, 0) = CStr(CInt(_reportType))
    End Sub

End Class
