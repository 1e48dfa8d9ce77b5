' Builds, reopens and approves sales orders by filling the shared "SalesOrder" record held by _dms
' and then showing frmSalesOrder modally, with Me passed in so the form works on the same object.
' New orders need Id, a customer and a vehicle before any defaults are written. When
' RecommendationID is set, a recommendation's warranty, finance and accessories are loaded through
' server programs and written into the order before the form is shown. The approval members read
' and write the approval fields of the order and send a notification. The VAT helpers read flags
' from the "Vehicle" record.
Imports JalriTo
Imports QualaVel
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsObjects
Imports PrideRel
Imports EvlaTo
Imports System.ServiceModel
Imports Signable.Api
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class SalesOrder
    Implements IDisposable
#Region "Methods"

    ''' <summary>
    ''' Creates an Order
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub CreateOrder()
        ' Any exception, including one thrown by a later helper or by the form, is caught here and
        ' only written to diagnostics, so callers get no error back.
        Try
            'What hasnt gone in so far as a parameter
            If Id = "" Then Exit Sub 'Id
            ' Field 1 is checked after SelectCustomer runs, so if no customer ends up in the
            ' record, the order stops without a message.
            If CustomerId = "" Then SelectCustomer()
            If _dms.get_data("SalesOrder", 1) = "" Then Exit Sub
            ' A pending model code takes priority over StockNo. A throwaway Vehicle carrying only
            ' that code is handed to SelectThisVehicle and is disposed when the Using block ends.
            If Not IsNothing(_newVehicleModelCode) AndAlso _newVehicleModelCode.Length > 0 Then
                If IsNothing(_vehicle) Then
                    Using newVehicle = New QualaVel.Vehicle
                        newVehicle.ModelCode = _newVehicleModelCode
                        SelectThisVehicle(newVehicle)
                    End Using
                End If
            Else
                If StockNo = "" Then SelectVehicle()
            End If
            ' An order needs either a stock number or a model code. With both blank nothing is
            ' written and no form is shown.
            If _vehicle.StockNo = "" And _vehicle.ModelCode = "" Then Exit Sub
            If _enquiryNo <> "" Then _dms.set_data("SalesOrder", 128, , , _enquiryNo)
            AddDefaultOptions()
            SetDefaultFinance()
            ' This method stamps the order with the current time (converted with "MT") and today's
            ' date every time it runs. DisplayApproval only fills these fields when they are
            ' blank.
            _dms.set_data("SalesOrder", 18, 19, Nothing, _dms.Iconv(Now.ToShortTimeString(), "MT"))
            _dms.set_data("SalesOrder", 18, 2, Nothing, DorleVo.clsDmsData.Date())

            If RecommendationID <> String.Empty Then
                OpenSalesOrderFormWithReccomendation()
            Else
                OpenSalesOrderForm()
            End If
        Catch ex As Exception
            WriteDiagnostics("SalesOrder_Create - Error: " + ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The manager flag is set before the CancelLoad check. If the form cancels its own load in the
    ''' constructor, it is disposed without being shown.
    ''' </summary>
    Private Sub OpenSalesOrderForm()
        Using frm As New frmSalesOrder(_dms, _vehicle, _pxVehicles, Me, Me._customer)
            frm.IsSalesManager = Me.IsSalesManager()
            If frm.CancelLoad = False Then
                frm.ShowDialog()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The form is built with the recommendation flag first. The imports then write into the shared
    ''' record, and PopulateAllFields redisplays it, so the form shows the imported values. Warranty
    ''' runs before finance and accessories.
    ''' </summary>
    Private Sub OpenSalesOrderFormWithReccomendation()
        Using frm As New frmSalesOrder(_dms, _vehicle, _pxVehicles, Me, Me._customer, True)
            frm.IsSalesManager = Me.IsSalesManager()
            If frm.CancelLoad = False Then
                _dms.set_data("SalesOrder", 139, , , RecommendationID)
                ImportRecommendationWarranty()
                ImportRecommendationFinance()
                ImportRecommendationAccessories()
                frm.PopulateAllFields()
                frm.ShowDialog()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Same steps as CreateOrder, except that frmSalesOrder.IsSalesManager is never set here, so no
    ''' privilege check runs and _approval is left unchanged.
    ''' </summary>
    Public Sub Create()
        Try
            'What hasnt gone in so far as a parameter
            If Id = "" Then Exit Sub 'Id
            If CustomerId = "" Then SelectCustomer()
            If _dms.get_data("SalesOrder", 1) = "" Then Exit Sub
            If Not IsNothing(_newVehicleModelCode) AndAlso _newVehicleModelCode.Length > 0 Then
                If IsNothing(_vehicle) Then
                    Using newVehicle = New QualaVel.Vehicle
                        newVehicle.ModelCode = _newVehicleModelCode
                        SelectThisVehicle(newVehicle)
                    End Using
                End If
            Else
                If StockNo = "" Then SelectVehicle()
            End If
            If _vehicle.StockNo = "" And _vehicle.ModelCode = "" Then Exit Sub
            If _enquiryNo <> "" Then _dms.set_data("SalesOrder", 128, , , _enquiryNo)
            AddDefaultOptions()
            SetDefaultFinance()
            _dms.set_data("SalesOrder", 18, 19, Nothing, _dms.Iconv(Now.ToShortTimeString(), "MT"))
            _dms.set_data("SalesOrder", 18, 2, Nothing, DorleVo.clsDmsData.Date())

            If RecommendationID <> String.Empty Then
                Using frm As New frmSalesOrder(_dms, _vehicle, _pxVehicles, Me, Me._customer, True)
                    If frm.CancelLoad = False Then
                        _dms.set_data("SalesOrder", 139, , , RecommendationID)
                        ImportRecommendationWarranty()
                        ImportRecommendationFinance()
                        ImportRecommendationAccessories()
                        frm.PopulateAllFields()
                        frm.ShowDialog()
                    End If
                End Using
            Else
                Using frm As New frmSalesOrder(_dms, _vehicle, _pxVehicles, Me, Me._customer)
                    If frm.CancelLoad = False Then
                        frm.ShowDialog()
                    End If
                End Using
            End If
        Catch ex As Exception
            WriteDiagnostics("SalesOrder_Create - Error: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sends a record keyed by RecommendationID to the server program and replaces the local record
    ''' with the reply. A first field of "No Finance" means nothing is copied.
    ''' </summary>
    Private Sub ImportRecommendationFinance()
        _dms.CreateRecordOnly("recommendationFinance")
        _dms.set_data("recommendationFinance", 1, , , RecommendationID)

        _dms.set_record("recommendationFinance", _dms.CallProg("WIN.ENQUIRY.RECOMMENDAITON.FINANCE.LOAD", _dms.get_record("recommendationFinance")))

        If _dms.get_data("recommendationFinance", 1) <> "No Finance" Then
            ' Maps reply fields 1 to 6 onto values 1, 15, 18, 5, 10 and 2 of order field 17, in
            ' that order.
            _dms.set_data("SalesOrder", 17, 1, Nothing, _dms.get_data("recommendationFinance", 1))
            _dms.set_data("SalesOrder", 17, 15, Nothing, _dms.get_data("recommendationFinance", 2))
            _dms.set_data("SalesOrder", 17, 18, Nothing, _dms.get_data("recommendationFinance", 3))
            _dms.set_data("SalesOrder", 17, 5, Nothing, _dms.get_data("recommendationFinance", 4))
            _dms.set_data("SalesOrder", 17, 10, Nothing, _dms.get_data("recommendationFinance", 5))
            _dms.set_data("SalesOrder", 17, 2, Nothing, _dms.get_data("recommendationFinance", 6))
        End If

    End Sub

    ''' <summary>
    ''' Each recommended accessory is appended as a new order line. The line gets a price, VAT, cost
    ''' and sequence data, taken either from a pricing class named on the accessory or from its
    ''' table prices.
    ''' </summary>
    Private Sub ImportRecommendationAccessories()
        Dim _optionNo As Integer
        Dim _accessoryPosition As Integer
        Dim _currentSOLine As Integer
        Dim _cost As Integer
        _dms.CreateRecordOnly("recommendationAccessories")
        _dms.set_data("recommendationAccessories", 1, , , RecommendationID)
        _dms.set_record("recommendationAccessories", _dms.CallProg("WIN.ENQUIRY.RECOMMENDAITON.ACCESSORIES.LOAD", _dms.get_record("recommendationAccessories")))
        If Not String.IsNullOrEmpty(_dms.get_data("recommendationAccessories", 6)) Then
            ' The recommendation's VAT total is kept in _totalVatFromRecommendation, separate from
            ' the per-line VAT values written below.
            _totalVatFromRecommendation = Convert.ToInt32(_dms.get_datanumeric("recommendationAccessories", 6))
        End If
        If _dms.get_data("recommendationAccessories", 1) <> "No Accessories" Then
            Dim iNoOfAccessories As Integer
            ' Field 1 holds either "No Accessories" or the number of accessories. Any other
            ' non-numeric text makes CType throw out of this method.
            iNoOfAccessories = CType(_dms.get_data("recommendationAccessories", 1), Integer)
            For i As Integer = 1 To iNoOfAccessories
                _currentSOLine = _dms.get_Dcount("SalesOrder", 7) + 1
                _optionNo = CType(_dms.get_datanumeric("recommendationAccessories", 3, i), Integer)
                _accessoryPosition = CType(_dms.get_datanumeric("recommendationAccessories", 4, i), Integer)
                If _accessoryPosition <> 0 Then
                    ' A non-zero position indexes into the model's option table loaded for this
                    ' option number. At zero, a one-item "accessory" record is built from the
                    ' recommendation's own values, and the position is forced to 1 so the reads
                    ' below still find it.
                    _dms.createrecord("accessory", "MODEL.DATA", "D.OPTS.TABLE." & _optionNo, clsDmsData.ReadAction.MasterKeyOverride)
                Else
                    _dms.CreateRecordOnly("accessory")
                    _dms.set_data("accessory", 4, Nothing, Nothing, _dms.get_data("recommendationAccessories", 5, i))
                    _dms.set_data("accessory", 2, Nothing, Nothing, _dms.get_data("recommendationAccessories", 2, i))
                    _dms.set_data("accessory", 1, Nothing, Nothing, _dms.get_data("recommendationAccessories", 3, i))
                    _accessoryPosition = 1
                End If

                If _dms.get_data("accessory", 1, _accessoryPosition) = "Delivery Charge" Then
                End If
                If _dms.get_data("recommendationAccessories", 5, i) = "0" Then
                    _dms.set_data("accessory", 4, , , "0")
                End If
                _dms.set_data("SalesOrder", 7, _currentSOLine, , _dms.get_data("accessory", 1, _accessoryPosition))
                ' Field 16 names a pricing class in this assembly. It is loaded by name and called
                ' late-bound with Calculate(Me), and its result supplies VAT, sale price and cost
                ' for the line.
                If _accessoryPosition <> 0 AndAlso _dms.get_data("accessory", 16, _accessoryPosition) <> "" Then
                    Dim tmpAccs As Object
                    Dim accessoryPrice As AccessoryPricing
                    Dim f As New DmsObjects.Functions
                    Try

                        tmpAccs = Functions.LoadMeByName("DmsSalesOrder.dll", "DmsSalesOrder." & _dms.get_data("accessory", 16, _accessoryPosition))
                        accessoryPrice = tmpAccs.Calculate(Me)
                        _dms.set_datanumeric("SalesOrder", 9, _currentSOLine, , CType(accessoryPrice.Vat, Long))
                        _dms.set_data("SalesOrder", 8, _currentSOLine, , accessoryPrice.SalesPrice)
                        _dms.set_datanumeric("SalesOrder", 37, _currentSOLine, , CType(accessoryPrice.SalesPrice, Long))
                        _dms.set_datanumeric("SalesOrder", 32, _currentSOLine, , CType(accessoryPrice.Cost, Long))
                        _cost = CType(accessoryPrice.Cost, Integer)
                    Catch
                        ' A failed load or calculation only shows a message box, and the loop
                        ' carries on to the next accessory.
                        clsDmsData.DmsMsgbox("Error Loading Accessory : " & Err.Description)
                    End Try
                Else

                    If _dms.get_data("accessory", 17, _accessoryPosition) <> "" Then
                        ' Field 17 is treated as a VAT-inclusive price and the net price is
                        ' derived from it. For example, 12000 with a VatRate of 2000 gives
                        ' Int(12000*10000/12000 + 0.5) = 10000, which is stored as the accessory's
                        ' price.
                        _dms.set_datanumeric("accessory", 2, _accessoryPosition, 1, CType(Int(CType(_dms.get_datanumeric("accessory", 17, _accessoryPosition) * 10000 / (10000 + VatRate(_dms.get_data("accessory", 4, _accessoryPosition))) + 0.5, Double)), Long))
                        _dms.set_datanumeric("SalesOrder", 135, _currentSOLine, , CLng(_dms.get_data("accessory", 17, _accessoryPosition)))
                    End If
                    _dms.set_data("SalesOrder", 8, _currentSOLine, , _dms.get_data("accessory", 2, _accessoryPosition, 1))
                    ' VAT is price times rate over 10000. For example, 10000 * 2000 / 10000 =
                    ' 2000.
                    _dms.set_data("SalesOrder", 9, _currentSOLine, , CStr((CDec(_dms.get_datanumeric("accessory", 2, _accessoryPosition, 1)) * Me.VatRate(_dms.get_data("accessory", 4, _accessoryPosition)) / 10000)))
                    If _dms.get_data("accessory", 17, _accessoryPosition) <> "" Then
                        ' The two field-9 terms cancel, so VAT becomes field 135 minus field 8.
                        ' The VAT-inclusive figure on the line therefore stays exactly as entered.
                        _dms.set_datanumeric("SalesOrder", 9, _currentSOLine, , _dms.get_datanumeric("SalesOrder", 9, _currentSOLine) + _dms.get_datanumeric("SalesOrder", 135, _currentSOLine) - _dms.get_datanumeric("SalesOrder", 8, _currentSOLine) - _dms.get_datanumeric("SalesOrder", 9, _currentSOLine))

                    End If
                    _cost = _dms.get_datanumeric("accessory", 3, _accessoryPosition)
                    If _dms.get_datanumeric("accessory", 13, _accessoryPosition) <> 0 Then
                        ' When field 13 is non-zero, that share of the price is added to cost. For
                        ' example, a price of 10000 and a rate of 500 add 10000*500/10500 =
                        ' 476.19, which CType rounds to 476.
                        _cost = CType(_cost + ((_dms.get_datanumeric("accessory", 2, _accessoryPosition, 1) * _dms.get_datanumeric("accessory", 13, _accessoryPosition)) / (10000 + _dms.get_datanumeric("accessory", 13, _accessoryPosition))), Integer)

                    End If
                    _dms.set_datanumeric("SalesOrder", 32, _currentSOLine, , _cost)
                    _dms.set_data("SalesOrder", 37, _currentSOLine, , _dms.get_data("accessory", 2, _accessoryPosition))
                End If
                _dms.set_data("SalesOrder", 41, _currentSOLine, , _dms.get_data("accessory", 4, _accessoryPosition))
                ' The first value of field 42 is a running number: one more than the first value
                ' of the last existing field-42 entry, read before this line's entry is written.
                _dms.set_data("SalesOrder", 42, _currentSOLine, 1, CStr(_dms.get_datanumeric("SalesOrder", 42, _dms.get_Dcount("SalesOrder", 42), 1) + 1))

                _dms.set_data("SalesOrder", 42, _currentSOLine, 2, _dms.get_data("accessory", 11, _accessoryPosition))

                _dms.set_data("SalesOrder", 42, _currentSOLine, 3, _dms.get_data("accessory", 12, _accessoryPosition))

                _dms.set_data("SalesOrder", 42, _currentSOLine, 4, _dms.get_data("accessory", 13, _accessoryPosition))
                _dms.set_datanumeric("SalesOrder", 42, _currentSOLine, 5, _cost)
                If Me.VatFree = True Then
                    _dms.set_data("SalesOrder", 14, _currentSOLine + 1, , "1")
                End If


            Next
            ' Raised once after the whole loop, and only when accessories were imported.
            RaiseEvent RefreshFigures()
        End If
    End Sub
    ''' <summary>
    ''' Loads the record named by CisID and passes each dealer option, as its seven sub-values in
    ''' field 32, to AddDealerOption.
    ''' </summary>
    Private Sub ImportCisOptions()

        Dim _includeLabourAndParts As Boolean

        _dms.CreateRecordOnly("cis")
        _dms.set_data("cis", 1, , , CisID)
        _dms.set_record("cis", _dms.CallProg("WIN.ENQUIRY.LOAD.CIS", _dms.get_record("cis")))

        ' _noWarrantyInProposal is set by ImportRecommendationWarranty, so this check only
        ' reflects a recommendation if that import ran first.
        If _noWarrantyInProposal = True Then
            If _dms.get_data("cis", 31) <> "" Then
                _includeLabourAndParts = True
            End If
        End If

        'Dealer Options
        If _dms.get_data("cis", 32) <> "" Then
            Dim _Count As Integer
            For _Count = 1 To _dms.get_Dcount("cis", 32)
                AddDealerOption(_dms.get_data("cis", 32, _Count, 1), _dms.get_data("cis", 32, _Count, 2), _dms.get_data("cis", 32, _Count, 3), _dms.get_data("cis", 32, _Count, 4), _dms.get_data("cis", 32, _Count, 5), _dms.get_data("cis", 32, _Count, 6), _dms.get_data("cis", 32, _Count, 7))
            Next

        End If

    End Sub
    ''' <summary>
    ''' The flag is reset first, so a warranty from an earlier import does not carry over. It ends
    ''' up True only when the reply's first field reads "No Warranty".
    ''' </summary>
    Private Sub ImportRecommendationWarranty()

        _noWarrantyInProposal = False
        _dms.CreateRecordOnly("recommendationWarranty")
        _dms.set_data("recommendationWarranty", 1, Nothing, Nothing, RecommendationID)

        _dms.set_record("recommendationWarranty", _dms.CallProg("WIN.ENQUIRY.RECOMMENDAITON.WARRANTY.LOAD", _dms.get_record("recommendationWarranty")))

        If _dms.get_data("recommendationWarranty", 1) <> "No Warranty" Then
            ' The reply's first six fields are passed in order to AddNewWarranty.
            AddNewWarranty(_dms.get_data("recommendationWarranty", 1), _dms.get_data("recommendationWarranty", 2), _dms.get_data("recommendationWarranty", 3), _dms.get_data("recommendationWarranty", 4), _dms.get_data("recommendationWarranty", 5), _dms.get_data("recommendationWarranty", 6))
        Else
            Me._noWarrantyInProposal = True
        End If
    End Sub
    ''' <summary>
    ''' This is not a pure check: when the user holds the privilege, it also sets _approval to True.
    ''' </summary>
    Private Function IsSalesManager() As Boolean
        If _dmsUser.HasPrivilege("12001") Then
            Me._approval = True
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Id is set before the form is built, so the form, which receives Me, opens on the requested
    ''' order. The manager flag is set only after the form has loaded.
    ''' </summary>
    Public Sub RetrieveOrder(ByVal orderNo As String)
        Try
            Id = orderNo
            Using frm As New frmSalesOrder(_dms, _vehicle, _pxVehicles, Me, Me._customer)
                If frm.CancelLoad = False Then
                    frm.IsSalesManager = IIf(IsSalesManager(), True, False)
                    frm.ShowDialog()
                End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("SalesOrder_RetrieveApproval - Error: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens an existing order with the form always in manager mode. There is no privilege check,
    ''' and _approval is not changed.
    ''' </summary>
    Public Sub RetrieveApproval(ByVal orderNo As String)
        Try
            Id = orderNo
            Using frm As New frmSalesOrder(_dms, _vehicle, _pxVehicles, Me, Me._customer)
                If frm.CancelLoad = False Then
                    frm.IsSalesManager = True
                    frm.ShowDialog()
                End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("SalesOrder_RetrieveApproval - Error: " + ex.Message)
        End Try
    End Sub

    Public Sub Retrieve(ByVal OrderNo As String)
        Try
            Id = OrderNo
            Using frm As New frmSalesOrder(_dms, _vehicle, _pxVehicles, Me, Me._customer)
                If frm.CancelLoad = False Then
                    frm.ShowDialog()
                End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("SalesOrder_Retrieve - Error: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' An order whose vehicle is closed or invoiced cannot be updated.
    ''' </summary>
    Public ReadOnly Property Updateable() As Boolean
        Get
            If _vehicle.IsClosed Then Return False
            If _vehicle.IsInvoiced Then Return False
            Return True
        End Get
    End Property
    ''' <summary>
    ''' Only used vehicles sold for more than their purchase price return a figure. Every other case
    ''' returns "0.00".
    ''' </summary>
    Public ReadOnly Property ExpectedMarginVat() As String
        'Purchase Margin Vat to be calculated based on Purchase Price, type FREE VAT Values, difference between
        'Disposal of Vehicle ( Sales ) and Actual Purchase Price
        Get
            If _vehicle.VehicleType <> Vehicle.NewUsed.Used Then
                Return "0.00"
            End If
            If VehicleAndDeliverySalePriceincVat > CDec(_vehicle.UsedVehicleActualPurchasePrice) Then
                ' Inside a property getter, ExpectedMarginVat names the return value. Assigning it
                ' and then reading it in CDbl therefore does not call the property again.
                If _vehicle.DmsObject.get_data("Vehicle", 9) <> "1" Then
                    ExpectedMarginVat = _
                    Format((CDec(VehicleAndDeliverySalePriceincVat) - CDec(_vehicle.UsedVehicleActualPurchasePrice) * 100) * CDec(_vehicle.DmsObject.get_data("Vehicle", 9)) * 10000 / (10000 + CDec(_vehicle.DmsObject.get_data("Vehicle", 9)) * 100000) / 100, "N")
                Else
                    ExpectedMarginVat = _
                    Format((CDec(VehicleAndDeliverySalePriceincVat) - CDec(_vehicle.UsedVehicleActualPurchasePrice) * 100) * VatRate(1) / (10000 + VatRate(1)) / 100, "N")
                End If
                If CDbl(ExpectedMarginVat) < 0 Then
                    ' Negative results are clamped. The Integer 0 is returned as the string "0",
                    ' not "0.00".
                    Return 0
                End If
                Return ExpectedMarginVat
            End If

            Return "0.00"
        End Get
    End Property
    ''' <summary>
    ''' Shared, so it needs no order instance. It shows the supplementary invoice form modally for
    ''' the given vehicle record and disposes it afterwards.
    ''' </summary>
    Public Shared Sub SupplementaryInvoice(ByVal Vehicle As DynamicArray)
        Dim frm As New frmVehicleSupplementaryInvoice(Vehicle)
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' The dialog edits copies of the Vehicle and SalesOrder records. Its SalesOrderRecord is
    ''' written back however the dialog was closed, and then both option tables are rebuilt from the
    ''' updated record.
    ''' </summary>
    Public Sub MakeVatFree()
        Dim frm As New frmVatFree(_dms.get_record("Vehicle"),
                                  _dms.get_record("SalesOrder"), Me)
        frm.ShowDialog()
        _dms.set_record("SalesOrder", frm.SalesOrderRecord)
        frm.Dispose()
        Call DealerOptionTable(DealerOptTable)
        Call FactoryOptionReport(FactOptReport)
    End Sub
    ''' <summary>
    ''' Either flag in Vehicle field 32 counts: value 1 equal to "1", or value 3 equal to "3". Both
    ''' are always read, because Or does not short-circuit.
    ''' </summary>
    Public ReadOnly Property VatFree() As Boolean
        Get
            If _dms.get_data("Vehicle", 32, 1) = "1" _
            Or _dms.get_data("Vehicle", 32, 3) = "3" Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    ''' <summary>
    ''' Does nothing without an Id. SelectVehicle is offered twice, once if there is no vehicle and
    ''' once if both keys are blank, before the method gives up.
    ''' </summary>
    Public Sub DisplayApproval()
        Dim Vehicle As Vehicle
        If Id <> "" Then
            Me._approval = True

            'What hasnt gone in so far as a parameter
            If Not IsNothing(_newVehicleModelCode) AndAlso _newVehicleModelCode.Length > 0 Then
                If IsNothing(_vehicle) Then
                    Vehicle = New QualaVel.Vehicle
                    Vehicle.ModelCode = _newVehicleModelCode
                    SelectThisVehicle(Vehicle)
                End If
            End If
            If IsNothing(_vehicle) Then SelectVehicle()
            If _vehicle.StockNo = "" And _vehicle.ModelCode = "" Then SelectVehicle()
            If _vehicle.StockNo = "" And _vehicle.ModelCode = "" Then Exit Sub
            AddDefaultOptions()
            SetDefaultFinance()
            ' The time and date are only filled when blank, so an existing order keeps its
            ' original stamps when opened for approval.
            If _dms.get_data("SalesOrder", 18, 19) = String.Empty Then _
                _dms.set_data("SalesOrder", 18, 19, , _dms.Iconv(Now.ToShortTimeString(), "MT"))
            If _dms.get_data("SalesOrder", 18, 2) = String.Empty Then _
                _dms.set_data("SalesOrder", 18, 2, , DorleVo.clsDmsData.Date())

            Using frm As New frmSalesOrder(_dms, _vehicle, _pxVehicles, Me, Me._customer)
                If frm.CancelLoad = False Then
                    ' Recommendation data is imported after the form is constructed and before it
                    ' is shown.
                    If RecommendationID <> String.Empty Then
                        _dms.set_data("SalesOrder", 139, , , RecommendationID)
                        ImportRecommendationWarranty()
                        ImportRecommendationFinance()
                        ImportRecommendationAccessories()
                    End If
                    frm.IsSalesManager = True
                    frm.ShowDialog()
                End If
            End Using
        End If
    End Sub

    Public Property ApprovedBy() As String
        Get
            Return _dms.get_data("SalesOrder", 114)
        End Get
        Set(ByVal value As String)
            _dms.set_data("SalesOrder", 114, , , value)
        End Set
    End Property
    ''' <summary>
    ''' Any status other than "2" also records who set it (field 114), when (field 116), and the
    ''' current profit percentage.
    ''' </summary>
    Public Property ApprovalStatus() As String
        Get
            Return _dms.get_data("SalesOrder", 115)
        End Get
        Set(ByVal value As String)
            _dms.set_data("SalesOrder", 115, , , value)
            If value <> "2" Then
                _dms.set_data("SalesOrder", 114, , , _dmsUser.StaffNo)
                _dms.set_data("SalesOrder", 116, , , DorleVo.clsDmsData.Date())
                ApprovedPercent = CurrentPercentProfit
            End If
        End Set
    End Property

    ''' <summary>
    ''' Builds a six-field temporary record and sends it to the notification server program: order,
    ''' salesman, current user, an Approved or Rejected prefix, customer, and a customer-type flag.
    ''' </summary>
    Public Sub ApprovalNotify()
        Dim _approvalRecord As String
        _approvalRequested = True

        _dms.CreateRecordOnly("tmp")
        _dms.set_data("tmp", 1, , , Id)
        _dms.set_data("tmp", 2, , , SalesManNo)
        _dms.set_data("tmp", 3, , , _dmsUser.StaffNo)
        If ApprovalStatus = "1" Then
            _dms.set_data("tmp", 4, , , "Deal Approved : ")
        Else
            _dms.set_data("tmp", 4, , , "Deal Rejected : ")
        End If
        ' The comment text is appended after the prefix already stored in field 4.
        _dms.set_data("tmp", 4, , , _dms.get_data("tmp", 4) & ApprovalComment)
        _dms.set_data("tmp", 5, , , _customer.CustomerId)
        ' Customer type "66" is sent as "2". Every other type is sent as "1".
        If CustomerType = "66" Then
            _dms.set_data("tmp", 6, , , "2")
        Else
            _dms.set_data("tmp", 6, , , "1")
        End If
        _approvalRecord = _dms.CallProg("WIN.SALES.NOTIFY.APPROVAL", _dms.get_record("tmp"))

    End Sub
    ''' <summary>
    ''' The setter appends rather than overwrites. The comment, the date and the staff number share
    ''' one index across fields 117 to 119. For example, with two comments already stored, all three
    ''' go at index 3.
    ''' </summary>
    Public Property ApprovalComment() As String
        Get
            Return _dms.get_data("SalesOrder", 117)
        End Get
        Set(ByVal value As String)
            Dim index As Integer
            index = _dms.get_Dcount("SalesOrder", 117) + 1
            _dms.set_data("SalesOrder", 117, index, , value)
            _dms.set_data("SalesOrder", 118, index, , DorleVo.clsDmsData.Date())
            _dms.set_data("SalesOrder", 119, index, , _dmsUser.StaffNo)
        End Set
    End Property

    Public Property ApprovedProfit() As String
        Get
            Return _dms.get_data("SalesOrder", 120)
        End Get
        Set(ByVal value As String)
            _dms.set_data("SalesOrder", 120, , , value)
        End Set
    End Property
    ''' <summary>
    ''' Kept in memory only, not in the order record. ApprovalStatus copies it when a status other
    ''' than "2" is set.
    ''' </summary>
    Private _CurrentPercentProfit As String
    Public Property CurrentPercentProfit() As String
        Get
            Return _CurrentPercentProfit
        End Get
        Set(ByVal value As String)
            _CurrentPercentProfit = value
        End Set
    End Property

    Private _CurrentProfit As String
    Public Property CurrentProfit() As String
        Get
            Return _CurrentProfit
        End Get
        Set(ByVal value As String)
            _CurrentProfit = value
        End Set
    End Property
    Public Property ApprovedPercent() As String
        Get
            Return Nothing
        End Get
        Set(ByVal value As String)
        End Set
    End Property


    ''' <summary>
    ''' Setting the reference also loads the branch's finance-company list. That list's field 3,
    ''' indexed by the value, chooses which FINANCE parameter record is read.
    ''' </summary>
    Public Property FinanceCompanyRef() As String
        Get
            Return _dms.get_data("SalesOrder", 17, 5)
        End Get
        Set(ByVal value As String)
            _dms.set_data("SalesOrder", 17, 5, , value)
            _dms.createrecord("FinCoList", "PARAMETERS", "SALES.FINANCE.COMPANIES." & _dmsUser.BranchNo, clsDmsData.ReadAction.MasterKeyOverride)
            _dms.createrecord("Finance", "PARAMETERS", "FINANCE." & _dms.get_datanumeric("FinCoList", 3, value), clsDmsData.ReadAction.MasterKeyOverride)
            ' The default from the finance parameters is only applied when 17,8 is blank, so a
            ' value already set is kept. Commission is then recalculated with the new company.
            If _dms.get_data("SalesOrder", 17, 8) = "" Then
                _dms.set_data("SalesOrder", 17, 8, , _dms.get_data("Finance", 5))
            End If
            Call CalcFinanceCommission()
        End Set
    End Property
#End Region
End Class
