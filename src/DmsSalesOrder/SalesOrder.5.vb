' Pricing, discount and order-raising logic for a sales order, working on the "SalesOrder" record
' held in _dms and the vehicle in _vehicle, with amounts kept as whole pennies. The discount
' methods open frmDiscount, write the edited retail and sale figures back into order fields and
' raise RefreshFigures so displays recalculate. RaiseOrder drives the order process: CheckApproval
' and ApprovalRequired decide whether management approval is asked for, CreateOrderMain saves each
' vehicle and order through host programs called with callprog, and DeletePxRecords removes
' part-exchange deals listed in field 124. Printing and presentation methods pass the order Id and
' the user's branch to document routines.
Imports Plugins
Imports EvlaTo
Imports DorleVo
Imports DevExpress.XtraEditors
Partial Public Class SalesOrder
    Implements IDisposable

    Private _EmailType As SendEmailType

    ''' <summary>
    ''' Builds the order price in pennies from order fields. VatRate is scaled so 10000 means 100%:
    ''' a 10000 subtotal at rate 2000 becomes Int(10000 * 12000 / 10000) = 12000.
    ''' </summary>
    ReadOnly Property FullPriceIncVat() As Decimal
        Get
            Dim p1 As Integer = 0
            'ORDER PRICE = vehicle + accessories exclude px overalleowances and deposit
            p1 += _dms.datanumeric("SalesOrder", 35) 'vehicle
            p1 += _dms.sumdata("SalesOrder", 36) 'accessories

            p1 += _dms.datanumeric("SalesOrder", 39) 'delivery
            p1 += _dms.datanumeric("SalesOrder", 38) 'd2d

            p1 += _dms.datanumeric("SalesOrder", 13, 1) 'fleet

            ' When vehicle field 9 is "0" or the order has no stock number in field 2, VAT is
            ' applied to the running total; otherwise field 40 is added as it stands.
            If _vehicle.DmsObject.data("Vehicle", 9) = "0" Or _dms.data("SalesOrder", 2) = "" Then
                p1 = Int(p1 * (10000 + VatRate(_dms.data("Model", 20))) / 10000)
            Else
                p1 += _dms.datanumeric("SalesOrder", 40)
            End If

            ' Each value of field 37 is added with VAT at the rate held in the same position of
            ' field 41, e.g. 5000 at rate 2000 adds 6000.
            For x As Integer = 1 To _dms.Dcount("SalesOrder", 37)
                p1 += _dms.datanumeric("SalesOrder", 37, x, 1) + Int(_dms.datanumeric("SalesOrder", 37, x, 1) * VatRate(_dms.datanumeric("Salesorder", 41, x)) / 10000)
            Next

            ' Runs after the VAT steps above, so the default written here only affects later reads
            ' of the model's field 20.
            If _dms.data("Model", 20) = "" Or _dms.data("Model", 20) = "0" Then
                _dms.set_data("Model", 20, 0, 0, "1")
            End If
            ' Added after the VAT steps, so this amount never has VAT applied.
            p1 += _dms.datanumeric("SalesOrder", 15, 2) 'zero rated

            Return p1
        End Get
    End Property

    ''' <summary>
    ''' Lets the user edit the delivery charge: retail comes from field 39 and the sale price from
    ''' field 14 value 1. Tax and gross are passed to the form in pounds. A sale of 10000 pennies at
    ''' rate 2000 gives tax 2000, so the form gets 20 and 120.
    ''' </summary>
    Public Sub DiscountDeliveryCharge()
        Try
            If Not _isUpdateable Then Exit Sub
            Dim taxamount As Integer = 0
            If VatRate("2") > 0 Then
                taxamount = Int(_dms.datanumeric("SalesOrder", 14, 1) * VatRate("2") / 10000)
            End If

            Using NewDispay As New frmDiscount("Delivery Charge", _dms.datamr2("SalesOrder", 39), _dms.datamr2("SalesOrder", 14, 1), VatRate("2"), taxamount / 100, (_dms.datanumeric("SalesOrder", 14, 1) + taxamount) / 100, False)
                NewDispay.AllowRetailChange = True
                NewDispay.ShowDialog()
                Dim newRetail As Decimal
                Dim newSale As Decimal
                ' A blank answer from the form is stored as zero instead of failing conversion.
                If NewDispay.Retail = "" Then
                    newRetail = 0
                Else
                    newRetail = NewDispay.Retail
                End If

                If NewDispay.SalePrice = "" Then
                    newSale = 0
                Else
                    newSale = NewDispay.SalePrice
                End If
                _dms.set_datamr2("SalesOrder", 39, 0, 0, newRetail)
                _dms.set_datamr2("SalesOrder", 14, 1, 0, newSale)
                RaiseEvent RefreshFigures()
            End Using
        Catch ex As Exception
            ' Errors are only written to diagnostics; the user gets no message and the fields may
            ' be partly updated.
            WriteDiagnostics("SalesOrder.vb_DiscountDeliveryCharge - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows FullPriceIncVat in pounds as retail and TotalOnRoadPrice as sale price. VAT is fixed
    ''' at "0" and retail cannot be changed. The chosen price is passed to SetOnRoadPrice, which
    ''' also runs if the dialog threw and its error was shown.
    ''' </summary>
    Public Sub OnRoadDiscount()
        If _isUpdateable Then
            Dim newdisp As frmDiscount = New frmDiscount("On the Road Price", FullPriceIncVat / 100, CDec(TotalOnRoadPrice), "0", "0", CDec(TotalOnRoadPrice), False)
            Try
                newdisp.ShowDialog()
            Catch ex As Exception
                clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
            End Try

            SetOnRoadPrice(newdisp.SalePrice)
            newdisp.Dispose()

        End If
    End Sub

    '***************************************************************************************
    '   Name:           VehicleDiscount
    '***************************************************************************************
    Public Sub VehicleDiscount()

        If _isUpdateable Then
            ' Retail is field 35 and the sale price is field 4. Both are written back after the
            ' dialog closes, however it was closed.
            Dim newdisp As frmDiscount = New frmDiscount("Vehicle", _dms.datamr2("SalesOrder", 35), _dms.datamr2("SalesOrder", 4), VehicleVatRate) With {.AllowRetailChange = True}
            newdisp.ShowDialog()
            _dms.set_datamr2("SalesOrder", 35, 0, 0, newdisp.Retail)
            _dms.set_datamr2("SalesOrder", 4, 0, 0, newdisp.SalePrice)
            newdisp.Dispose()
            RaiseEvent RefreshFigures()
        End If
    End Sub
    '***************************************************************************************
    '   Name:           SetOnRoadPrice
    '   Called by:      OnRoadDiscount()
    '***************************************************************************************
    Public Sub SetOnRoadPrice(ByVal price As String)
        ' Converts the entered on-the-road price to pennies. Part of the gap to TotalOnRoadPrice
        ' may come off the vehicle sale price in field 4, and any gap left is stored as an
        ' adjustment in field 44.
        If _isUpdateable Then
            Dim priceText As String
            priceText = price
            If Not IsNumeric(priceText) Then
                clsDmsData.DmsMsgbox("Must be Numeric!", MsgBoxStyle.Exclamation, Nothing)

                Exit Sub
            End If

            ' Field 44 is zeroed before TotalOnRoadPrice is read, so an earlier adjustment is not
            ' counted twice.
            _dms.set_data("SalesOrder", 44, 0, 0, 0) ' zero ontheroad
            'clear any on the road discount........
            Dim newPrice As Decimal = CDec(priceText) * 100 ' convert to pennies
            Dim deftaxamount As Decimal = CDec(TotalOnRoadPrice) * 100 - newPrice
            '**** remove any tax from disc amount if necessary ******
            If (_vehicle.DmsObject.datanumeric("Vehicle", 9) = CDbl("0") Or _vehicle.DmsObject.datanumeric("Vehicle", 10) = CDbl("1")) And Not _dms.data("SalesOrder", 43, 1) = "0" Then
                deftaxamount = Int(deftaxamount * (10000 / (10000 + VatRate(_dms.data("Model", 20)))))
                _dms.set_datanumeric("SalesOrder", 4, 0, 0, _dms.datanumeric("SalesOrder", 4) - CInt(deftaxamount))
            End If

            ' Read again after field 4 may have changed, so only the gap still left is written to
            ' field 44.
            Dim requiredRetail As Integer = TotalOnRoadPrice * 100
            If newPrice <> requiredRetail Then
                _dms.set_datanumeric("SalesOrder", 44, 0, 0, _dms.datanumeric("SalesOrder", 44) + (newPrice - requiredRetail))
            End If
            RaiseEvent RefreshFigures()
        End If

    End Sub
#Region "Open/ Close Order - Approval"

    ''' <summary>
    ''' Prints the full quote on the calling thread (Quoteonly False).
    ''' </summary>
    Public Sub PrintQuote(ByVal Preview As Boolean)
        Dim newprint As New bakPrintQuote
        newprint.Preview = Preview
        newprint.QuoteNo = _dms.Id("SalesOrder")
        newprint.BranchNo = _dmsUser.BranchNo
        newprint.Quoteonly = False
        newprint.Print()
    End Sub
    Public Sub OnScreenPresentation()
        Dim fn As New DmsObjects.Functions()
        ' Asks the document routine for the "SALESORDERDISPLAY" document of this order.
        fn.GetDocument2("SALESORDERDISPLAY", _dms.Id("SalesOrder"), True, _dmsUser.BranchNo, False, 5, 1)
    End Sub
    Public Sub PrintQuoteOnly(ByVal Preview As Boolean)
        Dim newprint As New bakPrintQuote
        newprint.Preview = Preview
        newprint.QuoteNo = _dms.Id("SalesOrder")
        newprint.BranchNo = _dmsUser.BranchNo
        newprint.Quoteonly = True
        ' Prints on a new thread, so this returns before printing ends.
        Dim NewPrintThread As New Threading.Thread(AddressOf newprint.Print)
        NewPrintThread.Start()
    End Sub

    ''' <summary>
    ''' Set in RaiseOrder from the choice made in frmRaiseOrder.
    ''' </summary>
    Property EmailType As SendEmailType
        Get
            Return _EmailType
        End Get
        Set(value As SendEmailType)
            _EmailType = value
        End Set
    End Property
    '***************************************************************************************
    '   Name:           RaiseOrder
    '   Return          True - Completed
    '                   False - Cancelled or Failed
    '   Abstract:       Creates an Order from only information available on the Display
    '***************************************************************************************
    Public Function RaiseOrder() As Boolean
        RaiseOrder = True
        ' If the user asks for approval, the order is written with pending approval and part
        ' exchanges are removed, but the raise still goes on.
        If Not CheckApproval() Then
            _approvalRequested = True
            DeletePxRecords()
            WriteSalesOrderRecord()
        End If

        _newOrder = True
        ' CreateOrderMain writes "1" to field 18 value 1, so an order raised before is treated as
        ' a re-raise and the raise form is skipped.
        If _dms.data("SalesOrder", 18, 1) = "1" Then _newOrder = False

        Using newform = New frmRaiseOrder(_dms, Me)
            If _newOrder Then
                If DepositAmount <> String.Empty Then newform.DepositAmount = DepositAmount
                If newform.ShowDialog = DialogResult.Cancel Then
                    Return False
                End If
                EmailType = newform.EmailType
                _depositAmount = newform.DepositAmount.ToInt()
            Else
                ' On a re-raise an empty OrderDetails record is created so later reads of its
                ' fields find blanks instead of stale values.
                _dms.createrecord("OrderDetails", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateRecordOnly)
            End If
        End Using

        IsOrderRaisedAlready = True
        If _dms.data("SalesOrder", 129) = "" Then _dms.set_data("SalesOrder", 129, 0, 0, _dmsUser.BranchNo)
        ' Field 134 holds how many identical orders to raise; values below 1 become 1 and the
        ' field is cleared so copies do not inherit it.
        Dim ordertotal As Integer = _dms.datanumeric("SalesOrder", 134)
        If ordertotal < 1 Then ordertotal = 1
        _dms.set_data("SalesOrder", 134, 0, 0, "")
        Dim Colour As String = String.Empty
        If ordertotal > 1 Then
            _vehicle.Fleet = True
        End If
        For ordercounter As Int32 = 1 To ordertotal
            ' Each extra fleet order gets a new vehicle with the same model and the colour chosen
            ' on the first pass. The current order is used as a template and its stock number is
            ' cleared so CreateOrderMain creates another vehicle.
            If ordercounter > 1 Then
                _dms.PleaseWait("Creating Fleet Order " & ordercounter & " of " & ordertotal)
                _fleet = True

                _vehicle = New QualaVel.Vehicle()
                _vehicle.ModelCode = _dms.data("SalesOrder", 3)
                _vehicle.ColourCode = Colour
                _vehicle.Fleet = True
                _dms.CreateRecordOnly("tmpSalesOrder")
                _dms.record("tmpSalesOrder").StringVal = _dms.record("SalesOrder").StringVal
                _dms.set_data("tmpSalesOrder", 2, 0, 0, "")
                ' Asks for the next quote number until it reads a record whose field 1 is empty,
                ' i.e. a quote number not yet in use, before copying the template into it.
                Do
                    _dms.createrecord("SalesOrder", "VEHICLES.QUOTES", _dms.GetNextNumber("SALES.QUOTES") & "." & _dmsUser.BranchNo, clsDmsData.ReadAction.ReadRecord)
                    Dim sp As String() = _dms.record("SalesOrder").StringVal.Split(clsDmsData.AM)
                Loop While _dms.data("SalesOrder", 1, 0, 0) <> ""
                _dms.record("SalesOrder").StringVal = _dms.record("tmpSalesOrder").StringVal
            End If
            ' A failing pass stops the loop at once; orders raised in earlier passes are not
            ' undone.
            If Not CreateOrderMain() Then
                Return False
            End If
            If Colour = "" Then
                Colour = _vehicle.ColourCode
            End If
        Next
        _dms.PleaseWaitClear()

        If _newOrder Then
            ' A blank OrderDetails field 6 defaults to 2. The value is passed to GetDocument, and
            ' zero or less skips all printing.
            If _dms.data("OrderDetails", 6) = "" Then _dms.set_data("OrderDetails", 6, 0, 0, 2)
            If _dms.datanumeric("OrderDetails", 6) > 0 Then
                Dim fn As New DmsObjects.Functions()
                fn.GetDocument("SALESORDER", _dms.Id("SalesOrder"), False, _dmsUser.BranchNo, False, 5, _dms.datanumeric("OrderDetails", 6), True)
                If _dmsUser.HasLicence("DocImageSalesOrder") Then

                    Dim newform As New DmsForm
                    newform.DownLoadForm("iMageSalesOrderSeperator1")
                    newform.PrintForm("iMageSalesOrderSeperator1", New String() {"StockNo", "Description"}, New String() {_dms.data("SalesOrder", 2), ""})
                    ' The finance separator is printed only when order field 16 value 1 holds
                    ' something.
                    If _dms.data("SalesOrder", 16, 1) <> "" Then  'some valid finance documents
                        newform.DownLoadForm("iMageFinanceDocsSeperator1")
                        newform.PrintForm("iMageFinanceDocsSeperator1", New String() {"StockNo", "Description"}, New String() {_dms.data("SalesOrder", 2), ""})
                    End If
                    newform = Nothing
                End If
            End If
        End If
        SendEmail()


        ' Workshop orders are raised only for a single order on a vehicle in physical stock. Field
        ' 143 records that one was raised, and the user must confirm before another is raised.
        If _vehicle.IsInPhysicalStock AndAlso ordertotal <= 1 Then
            If _dms.data("SalesOrder", 143) = "1" Then
                If XtraMessageBox.Show("A workshop order has already been raised. Re-raise?", "Hold on!", MessageBoxButtons.YesNo) = DialogResult.No Then
                    Return True
                End If
            End If
            _vehicle.StockNo = _vehicle.StockNo
            If _vehicle.CreateWorkshopOrder Then _dms.set_data("SalesOrder", 143, 0, 0, "1")
        End If


        Return True
    End Function

    '***************************************************************************************
    '   Name:           CreateOrderMain
    '   Return          False - Failed
    '                   True - Completed
    '   Abstract:       Creates an Order from only information available on the Display
    '   Called by:      RaiseOrder
    '***************************************************************************************

    Private Function CreateOrderMain() As Boolean
        ' With no stock number yet, a vehicle is created from the order's model and factory
        ' options in field 5. The raise fails if no stock number comes back.
        If _dms.data("SalesOrder", 2) = "" Then
            _vehicle.FactoryOptionList = _dms.data("SalesOrder", 5)
            _vehicle.AddNewVehicleFromSalesOrder()
            If _vehicle.StockNo = "" Then
                Return False
            End If
            _dms.set_data("SalesOrder", 2, 0, 0, _vehicle.StockNo)
        End If

        ' When a new order sells a vehicle held at another branch, the host program is told with
        ' mode "2" so it can send a message.
        If _newOrder And Not _vehicle.BranchNo = _dmsUser.BranchNo Then
            _dms.CreateRecordOnly("tmp")
            _dms.set_data("tmp", 1, 0, 0, _vehicle.StockNo)
            _dms.set_data("tmp", 2, 0, 0, _dmsUser.StaffNo)
            _dms.set_data("tmp", 3, 0, 0, "2")  ' 0 = getfees , 1 = Dealbooked , 2 ='AddToDealList send message if vehicle changes 
            _dms.set_data("tmp", 4, 0, 0, _dmsUser.BranchNo)
            _dms.callprog("WIN.VEHICLE.SEND.MESSAGE", _dms.record("tmp"))
        End If

        ' Date, time and staff of the raise are filled in only when blank, so a re-raise keeps the
        ' first values.
        If _dms.data("SalesOrder", 18, 2) = "" Then _dms.set_dataDate("SalesOrder", 18, 2, 0, Now.ToShortDateString)
        If _dms.data("SalesOrder", 18, 19) = "" Then _dms.set_dataTime("SalesOrder", 18, 19, 0, Now.ToShortTimeString)
        If _dms.data("SalesOrder", 18, 5) = "" Then _dms.set_data("SalesOrder", 18, 5, 0, _dmsUser.StaffNo)
        Dim commissionLine As Integer = _dms.locate("SalesOrder", "Introductory Commission", 7)

        ' The Introductory Commission line is removed from every parallel field (7, 8, 9, 32, 37,
        ' 41 and 42) so the lines stay aligned. It is removed only when its code in field 42 is
        ' "46", and then re-added from field 18 value 17, so re-raising never duplicates it.
        If commissionLine <> 0 Then
            'Remove Introductory Commission as it might have been removed/changed
            If _dms.data("SalesOrder", 42, commissionLine, 2) = "46" Then
                _dms.Delete("SalesOrder", 7, commissionLine)
                _dms.Delete("SalesOrder", 8, commissionLine)
                _dms.Delete("SalesOrder", 9, commissionLine)
                _dms.Delete("SalesOrder", 32, commissionLine)
                _dms.Delete("SalesOrder", 37, commissionLine)
                _dms.Delete("SalesOrder", 41, commissionLine)
                _dms.Delete("SalesOrder", 42, commissionLine)
                RaiseEvent RefreshFigures()
            End If
        End If

        If _dms.data("SalesOrder", 18, 17) <> "" Then  'Add Introductory Commission
            AddDealerOption("Introductory Commission", "", "", _dms.data("SalesOrder", 18, 17), "", "46", "")
        End If

        ' The vehicle's dealer options are cleared and rebuilt from the order's field 7 lines, so
        ' removed lines do not linger.
        _vehicle.ClearOptions()

        ' A missing vehicle record fails the raise except for fleet copies, whose vehicles are
        ' new.
        If _vehicle.DmsObject.record("Vehicle").StringVal = "" And Not _fleet Then
            clsDmsData.DmsMsgbox("Error: Vehicle no longer exists - maybe been deleted or transferred to another branch!", MsgBoxStyle.Exclamation, "Error Saving Order")
            Return False
        End If
        For x As Int32 = 1 To _dms.Dcount("SalesOrder", 7)
            _vehicle.AddDealerOption(_dms.data("SalesOrder", 7, x), _dms.datamr2("SalesOrder", 8, x), _dms.datamr2("SalesOrder", 9, x), _dms.datamr2("SalesOrder", 32, x))
        Next

        _vehicle.VatDetails = _dms.data("SalesOrder", 123)

        Dim remotes As New DorleVo.DmsRemotes

        Dim vararray As New PrideRel.DynamicArray
        'Quote command handles the sales/charge process
        _dms.set_data("SalesOrder", 18, 1, 0, "1")
        _dms.set_data("SalesOrder", 18, 5, 0, SalesManNo)
        _vehicle.SalesmanNo = SalesManNo
        DeletePxRecords()
        If _commissionAdopted Then
            _vehicle.AdoptVehicleFromCommission()
        End If
        _vehicle.Update()
        WriteSalesOrderRecord()
        ' Field 124 is the list of part-exchange stock numbers DeletePxRecords works through, so
        ' it is cleared once they are gone.
        _dms.set_data("SalesOrder", 124, 0, 0, "")
        ' Positions 1 to 10: stock number, order Id, then OrderDetails fields 1 to 8.
        vararray.Replace(1, _dms.data("SalesOrder", 2, 0, 0))
        vararray.Replace(2, _dms.Id("SalesOrder"))
        vararray.Replace(3, _dms.data("OrderDetails", 1, 0, 0))
        vararray.Replace(4, _dms.data("OrderDetails", 2, 0, 0))
        vararray.Replace(5, _dms.data("OrderDetails", 3, 0, 0))
        vararray.Replace(6, _dms.data("OrderDetails", 4, 0, 0))
        vararray.Replace(7, _dms.data("OrderDetails", 5, 0, 0))
        vararray.Replace(8, _dms.data("OrderDetails", 6, 0, 0))
        vararray.Replace(9, _dms.data("OrderDetails", 7, 0, 0))
        vararray.Replace(10, _dms.data("OrderDetails", 8, 0, 0))

        vararray = _dms.callprog("WIN.VEHICLES.QUOTE.CUSTOMER", vararray)
        ' The order is read again because the host program may have changed it.
        _dms.createrecord("SalesOrder", "VEHICLES.QUOTES", _dms.Id("SalesOrder"), clsDmsData.ReadAction.ReadRecord)

        ' A reply whose first element starts with a digit counts as success; otherwise that
        ' element is shown as the error text.
        If vararray.Extract(1) = "" OrElse Not IsNumeric(vararray.Extract(1).Substring(0, 1)) Then
            clsDmsData.DmsMsgbox("Error : " & vararray.Extract(1), MsgBoxStyle.OkOnly, Nothing)
            Return False
        Else
            Dim newfn = New DmsObjects.Functions()
            ' The activity log gets the part of the order Id before the first "." and the customer
            ' from field 1.
            newfn.AddLog(_dmsUser.StaffNo, DmsObjects.Functions.ActivityType.VehicleSellInProgress, "", _dms.Id("SalesOrder").Split("."c)(0), _dms.data("SalesOrder", 1, 0, 0), "")
            _logged = True
        End If
        Return True
    End Function


    ''' <summary>
    ''' Passes straight through to the vehicle's Deposit.
    ''' </summary>
    Property DepositAmount As String
        Get
            Return _vehicle.Deposit
        End Get
        Set(value As String)
            _vehicle.Deposit = value
        End Set
    End Property

    ''' <summary>
    ''' No approval is needed once field 115 is "1" or when the SalesApprovalPercent parameter is
    ''' blank or not numeric. Any part exchange whose field 30 is not "1" needs approval. Otherwise
    ''' the parameter over 100 is compared with CurrentPercentProfit: "15" gives 0.15, so a profit
    ''' of 0.2 needs no approval but 0.15 or less does.
    ''' </summary>
    Public Function ApprovalRequired() As Boolean
        If _dms.data("SalesOrder", 115) = "1" Then Return False  'orderraised
        Dim approvalPercent As Decimal
        Try
            approvalPercent = _dmsUser.Parameter("SalesApprovalPercent") / 100
        Catch
            Return False
        End Try
        If _dmsUser.Parameter("SalesApprovalPercent") = "" Then Return False

        For T As Int32 = 1 To PxCount
            If _dms.data("SalesOrder", 23, T, 30) <> "1" Then Return True 'px not _vehicleInStock
        Next
        If approvalPercent < CDec(CurrentPercentProfit) Then Return False
        Return True
    End Function


    ''' <summary>
    ''' Returns True when the raise can go on without approval, either because none is needed or
    ''' because the user declined to ask. On Yes, ApprovalStatus 2 is saved and False is returned.
    ''' </summary>
    Public Function CheckApproval() As Boolean
        If Not ApprovalRequired() Then Return True
        If clsDmsData.DmsMsgbox("This Deal requires Management Approval before continuing" & ControlChars.NewLine & "Request Approval?", MsgBoxStyle.YesNo, "Management Approval Required") = MsgBoxResult.Yes Then
            ApprovalStatus = 2
            WriteSalesOrderRecord()
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Follows ApprovalRequired but ignores field 115, and a threshold of zero or less always needs
    ''' approval.
    ''' </summary>
    Private Function ProfitPercentageRequiresApproval() As Boolean
        Dim approvalPercent As Decimal
        Try
            approvalPercent = _dmsUser.Parameter("SalesApprovalPercent") / 100
        Catch
            Return False
        End Try
        If approvalPercent <= 0 Then Return True
        If _dmsUser.Parameter("SalesApprovalPercent") = "" Then Return False
        For T As Int32 = 1 To PxCount
            If _dms.data("SalesOrder", 23, T, 30) <> "1" Then Return True 'px not _vehicleInStock
        Next
        If approvalPercent < CDec(CurrentPercentProfit) Then Return False
        Return True
    End Function

    Public Property CustomerId As String
        Get
            If IsNothing(_customer) Then Return ""
            Return _customer.CustomerMainId
        End Get
        Set(ByVal value As String)
            ' Ignored while the order has no Id. Otherwise a new Customer is loaded and its main
            ' id is stored in order field 1.
            If Id <> "" Then
                _customer = New JalriTo.Customer
                _customer.CustomerId = value
                _dms.set_data("SalesOrder", 1, 0, 0, _customer.CustomerMainId)
            End If
        End Set
    End Property

    Public Property StockNo As String
        Get
            If IsNothing(_vehicle) Then Return ""
            Return _vehicle.StockNo
        End Get
        Set(ByVal value As String)
            ' Each assignment loads a new vehicle. Vehicle data is filled in unless both model
            ' code and stock number are empty; an exception from that check is ignored and filling
            ' in goes ahead.
            If Id <> "" Then
                _vehicle = New QualaVel.Vehicle()
                _vehicle.StockNo = value
                Try
                    If _vehicle.ModelCode = "" And _vehicle.StockNo = "" Then Exit Property
                Catch ex As Exception
                End Try
                PopulateVehicleData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' For each stock number in field 124 the deal is deleted by the host program. A reply of "1"
    ''' means success; otherwise its second element is shown as the error.
    ''' </summary>
    Public Sub DeletePxRecords()
        For x As Int32 = 1 To _dms.Dcount("SalesOrder", 124)
            _dms.CreateRecordOnly("tmp")
            _dms.set_data("tmp", 1, 0, 0, _dms.data("SalesOrder", 124, x))
            _dms.set_data("tmp", 2, 0, 0, _dmsUser.BranchNo)
            _dms.set_data("tmp", 3, 0, 0, "1")
            _dms.CreateRecordOnly("Result")
            _dms.set_record("Result", _dms.callprog("WIN.VEHICLES.DELETE.DEAL", _dms.record("tmp")))
            If _dms.data("Result", 1, 0, 0) <> "1" Then clsDmsData.DmsMsgbox("Error Deleting Part Exchange Stock No : " & _dms.data("tmp", 1, 0, 0) & ", Error=" & _dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Remove Px")

            ' The stock number is removed from the vehicle's field 37 whether or not the host
            ' deletion succeeded.
            Dim pxcollection = _vehicle.DmsObject.locate("Vehicle", _dms.data("SalesOrder", 124, x), 37)
            If pxcollection <> 0 Then
                _vehicle.DmsObject.Delete("Vehicle", 37, pxcollection)
            End If
        Next
    End Sub


#End Region

End Class
