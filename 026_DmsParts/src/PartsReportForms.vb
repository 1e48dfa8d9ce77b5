' Written here: the report forms the parts and retail shop managers toolkits open, whose own files
' are not in the tree. Each runs one server program through frmPartsReportBase; the program names are
' inferred from the form names (none of them is named anywhere in the code).

Public Class frmPartsStockList
    Inherits frmPartsReportBase

    Public Sub New()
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
