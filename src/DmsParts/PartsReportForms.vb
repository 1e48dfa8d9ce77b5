' Written here: the report forms the parts and retail shop managers toolkits open, whose own files
' are not in the tree. Each runs one server program through frmPartsReportBase; the program names are
' inferred from the form names (none of them is named anywhere in the code).

Public Class frmPartsStockList
    Inherits frmPartsReportBase

    Public Sub New()
        ' The base constructor takes the server program name first and the window caption second;
        ' every report form here follows this pattern and differs only in these two strings.
        MyBase.New("WIN.PARTS.STOCK.LIST", "Parts Stock List")
    End Sub

End Class

Public Class frmPartsBinList
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.PARTS.BIN.LIST", "Parts Bin List")
    End Sub

End Class

Public Class frmPartsStockAdjustmentReport
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.PARTS.STOCK.ADJ.REPORT", "Stock Adjustment Report")
    End Sub

End Class

Public Class frmPartsStaffSales
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.PARTS.STAFF.SALES", "Staff Sales")
    End Sub

End Class

Public Class frmInvoiceReport
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.PARTS.INVOICE.REPORT", "Invoice Report")
    End Sub

End Class

Public Class frmPartsDetailedInvoiceReport
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.PARTS.DETAILED.INVOICE.REPORT", "Detailed Invoice Report")
    End Sub

End Class

Public Class frmPartsTransferReport
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.PARTS.TRANSFER.REPORT", "Parts Transfer Report")
    End Sub

End Class

Public Class frmRetailGoodsInReport
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.RETAIL.GOODS.IN.REPORT", "Goods In Report")
    End Sub

End Class

Public Class frmPartsMovementReport
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.PARTS.MOVEMENT.REPORT", "Parts Movement Report")
    End Sub

End Class

Public Class frmPartsNoStockReport
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.PARTS.NO.STOCK.REPORT", "No Stock Report")
    End Sub

End Class

Public Class frmPartsSalesByCustomer
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.PARTS.SALES.BY.CUSTOMER", "Sales By Customer")
    End Sub

End Class

Public Class frmPartsAgedStockList
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.PARTS.AGED.STOCK.LIST", "Aged Stock List")
    End Sub

End Class

Public Class frmPartsDetailedSales
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.PARTS.DETAILED.SALES", "Detailed Sales")
    End Sub

End Class

Public Class frmPartsReportSalesbyDCode
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.PARTS.SALES.BY.DISCOUNT.CODE", "Sales By Discount Code")
    End Sub

End Class

Public Class frmRetailSalesAnalysis
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.RETAIL.SALES.ANALYSIS", "Sales Analysis")
    End Sub

End Class

Public Class frmRetailReplenReport
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.RETAIL.REPLEN.REPORT", "Replenishment Report")
    End Sub

End Class

Public Class frmRetailPriceChangeReport
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.RETAIL.PRICE.CHANGE.REPORT", "Price Change Report")
    End Sub

End Class

Public Class frmRetailNegativeStockReport
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.RETAIL.NEGATIVE.STOCK.REPORT", "Negative Stock Report")
    End Sub

End Class

Public Class frmRetailMailOrderKpiReport
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.RETAIL.MAILORDER.KPI.REPORT", "Mail Order KPI Report")
    End Sub

End Class

Public Class frmRetailCreditsOutstandingReport
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.RETAIL.CREDITS.OUTSTANDING.REPORT", "Credits Outstanding Report")
    End Sub

End Class

' The two lists frmRetailMailOrderProcessing opens from its ribbon; like frmRetailMailOrderReport,
' a row opens its order or return.
Public Class frmRetailMailOrderFullPickList
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.RETAIL.MAILORDER.PICKLIST", "Mail Order Full Pick List")
    End Sub

    ''' <summary>
    ''' RowNo is the index of the clicked row, and column 0 of that row is passed to the order
    ''' dialog as its key. Using disposes the dialog after ShowDialog returns, because a form shown
    ''' modally is not disposed when it closes.
    ''' </summary>
    Private Sub DmsReport_RowSelected(ByVal RowNo As Integer) Handles DmsReport.RowSelected
        Using frm As New frmRetailMailOrder(DmsReport.Item(RowNo, 0))
            frm.ShowDialog()
        End Using
    End Sub

End Class

Public Class frmRetailMailOrderReturnsList
    Inherits frmPartsReportBase

    Public Sub New()
        MyBase.New("WIN.RETAIL.MAILORDER.RETURNS.REPORT", "Mail Order Returns")
    End Sub

    Private Sub DmsReport_RowSelected(ByVal RowNo As Integer) Handles DmsReport.RowSelected
        ' Column 0 of the clicked row is handed to the return dialog in the same way as the pick
        ' list hands it to the order dialog.
        Using frm As New frmRetailMailOrderReturn(DmsReport.Item(RowNo, 0))
            frm.ShowDialog()
        End Using
    End Sub

End Class

' One debtor's page of frmCashAccounts (account number and name from its balances report): the
' account's outstanding items; a row opens frmCashAccountTransaction to pay it.
Public Class frmCashAccountView
    Inherits frmPartsReportBase

    ''' <summary>
    ''' The account number is set once in the constructor, and both SetParameters and the row
    ''' handler read it, so the report query and every transaction opened from it use the same
    ''' account.
    ''' </summary>
    Private ReadOnly _accountNo As String

    Public Sub New(ByVal AccountNo As String, ByVal AccountName As String)
        ' The caption joins number and name with spaces: account C100 named Garage gives "Cash
        ' Account C100 Garage".
        MyBase.New("WIN.PARTS.CASH.ACCOUNT.TRANSACTIONS", "Cash Account " & AccountNo & " " & AccountName)
        _accountNo = AccountNo
    End Sub

    Protected Overrides Sub SetParameters()
        ' This override of the base hook fills only attribute 2 of the "tmp" record, so the
        ' account number is the one parameter this form adds.
        dms.data("tmp", 2, 0, 0) = _accountNo
    End Sub

    ' Columns as the transaction form takes them: invoice, date, amount, branch, department, outstanding.
    Private Sub DmsReport_RowSelected(ByVal RowNo As Integer) Handles DmsReport.RowSelected
        ' The account number comes first, followed by columns 0 to 5 of the selected row in order.
        Using frm As New frmCashAccountTransaction(_accountNo, DmsReport.Item(RowNo, 0), DmsReport.Item(RowNo, 1), DmsReport.Item(RowNo, 2), DmsReport.Item(RowNo, 3), DmsReport.Item(RowNo, 4), DmsReport.Item(RowNo, 5))
            frm.ShowDialog()
        End Using
        ' The report is filled again after the dialog closes, so a payment made in it is reflected
        ' in the list of outstanding items.
        PopulateReport()
    End Sub

End Class
