Imports DorleVo

''' <summary>
''' The deal screen SalesOrder opens for a new, recalled or approval order. It shows the order's
''' customer, vehicle and figures and hands each action back to the SalesOrder that owns the
''' record: options, part-exchange, warranty, road fund, save, print, raise order and approval.
''' </summary>
Public Class frmSalesOrder
    Inherits TalvoTia.frmDmsBase

    Private ReadOnly _vehicle As QualaVel.Vehicle
    Private ReadOnly _pxVehicles() As QualaVel.Vehicle
    Private WithEvents _salesOrder As SalesOrder
    Private ReadOnly _customer As JalriTo.Customer
    Private ReadOnly _fromRecommendation As Boolean
    Private ReadOnly _summary As New Label With {.Dock = DockStyle.Fill, .AutoSize = False, .Padding = New Padding(8)}
    Private ReadOnly _buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 104, .FlowDirection = FlowDirection.LeftToRight}
    Private _isSalesManager As Boolean

    Public Sub New(ByVal dmsData As clsDmsData, ByVal vehicle As QualaVel.Vehicle, ByVal pxVehicles() As QualaVel.Vehicle, ByVal salesOrder As SalesOrder, ByVal customer As JalriTo.Customer, Optional ByVal fromRecommendation As Boolean = False)
        MyBase.New()
        ' The form works on the SalesOrder's own record set, not a fresh one.
        dms = dmsData
        _vehicle = vehicle
        _pxVehicles = pxVehicles
        _salesOrder = salesOrder
        _customer = customer
        _fromRecommendation = fromRecommendation
        Text = "Sales Order " & salesOrder.Id
        Width = 640
        Height = 420
        StartPosition = FormStartPosition.CenterScreen
        Controls.Add(_summary)
        Controls.Add(_buttons)
        AddButton("Dealer Options", "btnDealerOptions", Sub() _salesOrder.ShowDealerOptionForm())
        AddButton("Part Exchange", "btnPartExchange", Sub() _salesOrder.AddPx())
        AddButton("Warranty", "btnWarranty", Sub() _salesOrder.WarrantySelect())
        AddButton("Road Fund", "btnRoadFund", Sub() _salesOrder.RFLSelect())
        AddButton("GAP Insurance", "btnGapInsurance", AddressOf PriceInsurance)
        AddButton("Update Deposit", "btnUpdateDeposit", AddressOf UpdateDeposit)
        AddButton("Save", "btnSave", Sub() _salesOrder.Save())
        AddButton("Print Quote", "btnPrintQuote", AddressOf PrintQuote)
        AddButton("Salesman", "btnSalesman", AddressOf ChooseSalesman)
        AddButton("Commission Only", "btnCommissionOnly", AddressOf CommissionOnly)
        AddButton("Raise Order", "btnRaiseOrder", AddressOf RaiseOrder)
        AddButton("Approve", "btnApprove", AddressOf ApproveDeal)
        AddButton("Close", "btnClose", Sub() Close())
        ' An order with no record Id has nothing to show.
        CancelLoad = String.IsNullOrEmpty(salesOrder.Id)
        If Not CancelLoad Then PopulateAllFields()
    End Sub

    ''' <summary>True when the order could not be loaded; the callers then skip ShowDialog.</summary>
    Public Property CancelLoad As Boolean

    ''' <summary>Sales managers may approve or reject the deal from this screen.</summary>
    Public Property IsSalesManager As Boolean
        Get
            Return _isSalesManager
        End Get
        Set(ByVal value As Boolean)
            _isSalesManager = value
            _buttons.Controls("btnApprove").Enabled = value
        End Set
    End Property

    Private Sub AddButton(ByVal caption As String, ByVal name As String, ByVal action As Action)
        Dim b As New Button With {.Text = caption, .Name = name, .Width = 100}
        AddHandler b.Click, Sub()
                                Try
                                    action()
                                    PopulateAllFields()
                                Catch ex As Exception
                                    WriteDiagnostics("frmSalesOrder_" & name & " - Error: " & ex.Message, Nothing)
                                End Try
                            End Sub
        _buttons.Controls.Add(b)
    End Sub

    ''' <summary>Shows the order's current customer, vehicle and figures.</summary>
    Public Sub PopulateAllFields()
        _summary.Text = "Order: " & _salesOrder.Id & vbCrLf &
            "Customer: " & _salesOrder.CustomerId & vbCrLf &
            "Stock No: " & _salesOrder.StockNo & vbCrLf &
            "Salesman: " & _salesOrder.SalesManNo & vbCrLf &
            "Part exchanges: " & _salesOrder.PxCount & vbCrLf &
            "On the road: " & _salesOrder.TotalOnRoadPrice & vbCrLf &
            "Approval status: " & _salesOrder.ApprovalStatus
        _buttons.Controls("btnRaiseOrder").Enabled = Not _salesOrder.ViewOnly
        _buttons.Controls("btnSave").Enabled = Not _salesOrder.ViewOnly
    End Sub

    Private Sub RaiseOrder()
        If _salesOrder.RaiseOrder() Then Close()
    End Sub

    ''' <summary>
    ''' frmApproveDeal gives 1 (approved) or 0 (rejected) and a comment; the decision is stamped on
    ''' the order, the salesman is notified and the order is saved.
    ''' </summary>
    Private Sub ApproveDeal()
        Using frm As New frmApproveDeal
            If frm.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            _salesOrder.ApprovalComment = frm.Comment
            _salesOrder.ApprovalStatus = frm.ApprovalFlag
        End Using
        _salesOrder.ApprovalNotify()
        _salesOrder.Save()
    End Sub

    ''' <summary>The GAP insurance premium priced by Cytatec goes on the deal as a dealer option.</summary>
    Private Sub PriceInsurance()
        Dim prices As AccessoryPricing = New Cytatec().Calculate(_salesOrder)
        ' A premium form closed without a calculation leaves the value at 0: nothing is added.
        If prices Is Nothing OrElse Val(prices.SalesPrice) = 0 Then Exit Sub
        _salesOrder.AddDealerOption("GAP Insurance", prices.SalesPrice, prices.Vat, prices.Cost, "", "", prices.SalesPrice)
    End Sub

    Private Sub UpdateDeposit()
        Using frm As New frmUpdateDeposit(_salesOrder.StockNo)
            frm.ShowDialog(Me)
            If frm.DepositAmount <> "" Then _salesOrder.DepositAmount = frm.DepositAmount
        End Using
    End Sub

    ''' <summary>The print options pick the quotation (SALESQUOTE) and/or the order form (SALESORDER), and preview.</summary>
    Private Sub PrintQuote()
        Using frm As New frmSalesOrderPrintOptions(_salesOrder.IsOrderRaisedAlready)
            frm.ShowDialog(Me)
            If frm.PrintQuote Then _salesOrder.PrintQuoteOnly(frm.PreviewOnly)
            If frm.PrintOrder Then _salesOrder.PrintQuote(frm.PreviewOnly)
        End Using
    End Sub

    ''' <summary>The salesman picked from the staff the current user manages goes on the order.</summary>
    Private Sub ChooseSalesman()
        Using frm As New frmChooseSalesman(dmsuser.StaffNo, _salesOrder.SalesManNo)
            frm.ShowDialog(Me)
            _salesOrder.SalesManNo = frm.Salesman
        End Using
    End Sub

    ''' <summary>The form sets the invoice account and calls SalesOrder.MakeCommissionOnly itself.</summary>
    Private Sub CommissionOnly()
        Using frm As New frmSalesOrderCommissionOnly(_salesOrder)
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub _salesOrder_RefreshFigures() Handles _salesOrder.RefreshFigures
        PopulateAllFields()
    End Sub
End Class
