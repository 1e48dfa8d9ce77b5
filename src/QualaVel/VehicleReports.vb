''' <summary>
''' Opens the vehicle, stock, profit, debtor, order and audit reports, each from its own
''' parameterless method. Most methods create a form, show it modally and dispose of it when it
''' closes. The public filter fields are read only by the manager's sales-order report, so callers
''' must set them before calling DisplayManagersSalesOrders. The Delivered and ScheduledDelivery
''' filters start as True, as does EstDelivery. The Shared methods need no instance, while the rest
''' need one, and disposing of that instance releases nothing but sets a flag.
''' </summary>
Public Class VehicleReports
    Implements IDisposable 'Implement IDisposable

   Public Sold As Boolean
   Public NotClosed As Boolean
   Public SalesmanNo As String
   Public Delivered As Boolean = True
   Public ScheduledDelivery As Boolean = True
   Public EstDelivery As Boolean = True

   Private disposed As Boolean = False 'Added for dispose pattern

   Public Sub DisplaySalesOrders()
       Using rptSOR As New SalesOrderReport
           ' SalesManager is False here, and the form is built without filter values, unlike the
           ' manager variant below.
           rptSOR.SalesManager = False
           rptSOR.ShowDialog()
       End Using
   End Sub

   ''' <summary>
   ''' Displays the Sales orders which returns only sales orders for the passed salesman as the sales manager
   ''' Decided to call popullate at start up as with calls at latergetcall populate
   ''' </summary>
   Public Sub DisplayManagersSalesOrders()

       ' The same six filter values go to both the constructor and PopulateData. Callers must set
       ' the fields first, or the report runs with the defaults: Sold and NotClosed False,
       ' SalesmanNo Nothing and the three delivery flags True.
       Using rptSOR As New SalesOrderReport(Sold, NotClosed, SalesmanNo, Delivered, ScheduledDelivery, EstDelivery)
           rptSOR.SalesManager = True
           rptSOR.PopulateData(Sold, NotClosed, SalesmanNo, Delivered, ScheduledDelivery, EstDelivery)
           rptSOR.ShowDialog()
       End Using

   End Sub

   Public Sub DisplayStockList()
       Using stockListForm As New StockList
           stockListForm.ShowDialog()
       End Using
   End Sub

   Public Sub DisplayAgedStockList()

       Using stockList As New frmAgedStockList
           stockList.ShowDialog()
       End Using

   End Sub

   Public Shared Sub DisplayVehicle(ByVal StockNo As String)

       ' Unlike the other reports, this form is shown modeless and is not disposed here, so the
       ' call returns at once and several vehicle windows can be open together.
       Dim frmVehicle As New FrmViewVehicleStatus(StockNo)
       frmVehicle.BringToFront()
       frmVehicle.Show()

   End Sub

   Public Sub DisplayDetailedStock()
       Using stockList As New frmDetailedStockList
           stockList.ShowDialog()
       End Using
   End Sub

Public Sub DisplayProfitReport()

    Using rptProfitReport As New frmProfitReport
        ' Only this default profit report is forced to open maximized.
        rptProfitReport.WindowState = FormWindowState.Maximized
        rptProfitReport.ShowDialog()
    End Using

End Sub

Public Sub DisplayPipelineProfitReport()

    Using rptPipelineProfitReport As New frmPipelineProfitReport
        rptPipelineProfitReport.ShowDialog()
    End Using

End Sub

   Public Sub DisplayProfitReportCurrentMonth()

       Using rptProfitReport As New frmProfitReport
           ' The start date is built day-first from the current month and year with no zero
           ' padding, so in March it begins "01/3/". The end is today in the machine's short date
           ' format.
           rptProfitReport.ChooseDate("01/" & Now.Month & "/" & Now.Year, Now.ToShortDateString)
           rptProfitReport.ShowDialog()
       End Using

   End Sub

   Public Sub DisplayDebtorsList()
       Using debtorsList As New frmDebtorsList
           debtorsList.ShowDialog()
       End Using
   End Sub

   Public Sub DisplayStockAnalysis()

       Using frmSA As New frmStockAnalysis
           frmSA.ShowDialog()

       End Using

   End Sub

   Public Shared Sub DisplaySalesManagersStockAnalysis()

       Using stockListForm As New StockList
           ' The same StockList form serves the sales manager and the vehicle administrator, and
           ' ListType alone selects which variant it shows.
           stockListForm.ListType = StockList.LstListType.Sales_Manager
           stockListForm.ShowDialog()
       End Using
   End Sub

   Public Sub DisplayVehicleAdminStockAnalysis()

       Using stockListForm As New StockList
           stockListForm.ListType = StockList.LstListType.Vehicle_Administrator
           stockListForm.ShowDialog()
       End Using

   End Sub

   Public Shared Sub DisplayCancelledOrderReport()
       Using cancelledOrdReport As New frmCancelledOrderReport
           cancelledOrdReport.ShowDialog()
       End Using
   End Sub

   Public Shared Sub DisplayPrepReport()
       Using prepReport As New frmPrepReport
           prepReport.ShowDialog()
       End Using
   End Sub
   Public Shared Sub DisplayDeliveryReport()
       Using deliveryReport As New frmDeliveryReport
           deliveryReport.ShowDialog()
       End Using
   End Sub
   Public Shared Sub DisplayPriceAuditReport()
       Using vehiclePriceAuditReport As New frmVehiclePriceAuditReport
           vehiclePriceAuditReport.ShowDialog()
       End Using
   End Sub

   Public Sub Dispose() Implements IDisposable.Dispose 'Implement IDisposable
       Dispose(True)
       ' Finalization is suppressed because Dispose(True) has already run, and this class declares
       ' no finalizer.
       System.GC.SuppressFinalize(Me)
   End Sub

   Protected Overridable Sub Dispose(ByVal disposing As Boolean)

       If Not Me.disposed Then
           ' cleanup unsed resources
       End If

       ' The flag is set whether or not this is the first call, so repeated Dispose calls are
       ' harmless.
       Me.disposed = True

   End Sub

End Class
