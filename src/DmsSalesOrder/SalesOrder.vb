' Wraps one sales-order record, held in a clsDmsData buffer under the key "SalesOrder", together
' with the customer and vehicle objects built from it. Setting Id loads an existing order and
' rebuilds the customer and vehicle. Reading Id before any record is loaded allocates a fresh
' order number instead. Save fills default date, salesman and branch fields, sends the record
' through WriteSalesOrderRecord and checks the "Result" record that call leaves behind, then logs
' the activity once per instance. The selection methods replace the customer or vehicle, clear
' dependent order fields and lower _recallOrder while vehicle data is repopulated.
Imports JalriTo, QualaVel, DorleVo, DmsObjects
Imports PrideRel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DmsSalesOrder.SalesOrder


Partial Public Class SalesOrder
    Implements IDisposable
    Private _customer As JalriTo.Customer
    ''' <summary>
    ''' Passed with the order, vehicle and customer into frmSalesOrder when an existing order is
    ''' opened.
    ''' </summary>
    Private _pxVehicles() As QualaVel.Vehicle = Nothing
    Private _vehicle As QualaVel.Vehicle
    ''' <summary>
    ''' Set by the Id setter when an existing order is loaded; SelectVehicle and SelectThisVehicle
    ''' clear it only while PopulateVehicleData runs, then restore it.
    ''' </summary>
    Private _recallOrder As Boolean = False
    Private _ViewOnly As Boolean = False
    Private _newVehiclePassed As Boolean = False
    Private _newVehicleModelCode As String
    Private _newVeh As QualaVel.Vehicle
    Private _canRaiseSO As Boolean = False
    Private _noWarrantyInProposal As Boolean = False
    ''' <summary>
    ''' Guards Save so AddLog runs at most once for this instance, however many times the order is
    ''' saved.
    ''' </summary>
    Private _logged As Boolean = False
    Private _isUpdateable As Boolean = True
    ''' <summary>
    ''' The OptionAddedFromRecommendation handler does nothing unless ShowDealerOptionForm has set
    ''' this.
    ''' </summary>
    Private _fromRecommendationForm As Boolean = False
    Private _totalVatFromRecommendation As Integer
    ''' <summary>
    ''' Holds every named record this class reads and writes: SalesOrder, OrderDetails,
    ''' tmpSalesOrder, Result and SalesmanList.
    ''' </summary>
    Private _dms As New DorleVo.clsDmsData
    Private _dmsUser As New DmsObjects.User(False)
    Private WithEvents FactOptTable As DorleVo.DmsTable
    Private WithEvents DealerOptTable As DorleVo.DmsTable
    Private WithEvents FrmDealerOption As frmDealerOptions
    Private WithEvents FactOptReport As DorleVo.DmsReport
    Private salesOrderIndex As Dictionary(Of String, Integer)
    Public Event RefreshFigures()
    Public Shared cnt As Integer
    Private _enquiryNo As String
    Private _NoFactOptRowSelectedEvent As Boolean = False
    ''' <summary>
    ''' While false, every Save writes 99 into field 115 of the order.
    ''' </summary>
    Private _approvalRequested As Boolean = False
    Private _workshopOrderCreated As Boolean = False
    Private _newOrder As Boolean
    Private _fleet As Boolean = False
    Private _depositAmount As Integer
    ''' <summary>
    ''' Chooses the Sales_Manager rather than the Sales_Man vehicle list in SelectVehicle.
    ''' </summary>
    Private _approval As Boolean = False
    Private _approvalStatus As String
    Private _commissionAdopted As Boolean = False


    Private Sub WriteDiagnostics(ByVal Text As String)
    End Sub

    Public Sub New()

    End Sub

    Public Property CisID As String
    Public Property RecommendationID As String

    Public Property IsOrderRaisedAlready As Boolean


    Public Property AbleToRaiseSO() As Boolean
        Get
            Return _canRaiseSO
        End Get
        Set(ByVal value As Boolean)

            _canRaiseSO = value

        End Set
    End Property


    Public Property VehiclePassed() As Boolean
        Get
            Return _newVehiclePassed
        End Get
        Set(ByVal value As Boolean)

            _newVehiclePassed = value

        End Set
    End Property


    Public Property NewVehicleModelCode() As String
        Get
            Return _newVehicleModelCode
        End Get
        Set(ByVal value As String)
            _newVehicleModelCode = value
        End Set
    End Property


    Public Property NewVehicle() As QualaVel.Vehicle
        Get

            Return _newVeh

        End Get
        Set(ByVal value As QualaVel.Vehicle)
            _newVeh = value
        End Set
    End Property

    ''' <summary>
    ''' Id is set first so the order record, customer and vehicle exist before the form receives
    ''' them. The dialog is shown only if the form does not report CancelLoad, and the Using block
    ''' disposes it either way.
    ''' </summary>
    Public Sub New(ByVal salesOrderNo As String)
        Id = salesOrderNo
        Using SalesOrderForm As New frmSalesOrder(_dms, _vehicle, _pxVehicles, Me, _customer)
            If Not SalesOrderForm.CancelLoad Then
                SalesOrderForm.ShowDialog()
            End If
        End Using


    End Sub

    ''' <summary>
    ''' An empty StockNo counts as new, since such an order names only a model code. Otherwise the
    ''' loaded vehicle's type decides, so _vehicle must not be Nothing when a stock number is set.
    ''' </summary>
    Public ReadOnly Property IsNewVehicle() As Boolean
        Get
            If StockNo = "" Then
                Return True
            Else
                If _vehicle.VehicleType = Vehicle.NewUsed.NewVehicle Then
                    Return True
                Else
                    Return False
                End If
            End If
        End Get
    End Property

    Public Property ViewOnly() As Boolean
        Get
            Return _ViewOnly
        End Get
        Set(ByVal value As Boolean)
            _ViewOnly = value
        End Set
    End Property

    ''' <summary>
    ''' Both operands of And are evaluated. Reading Id here allocates a new order number if no
    ''' SalesOrder record is loaded yet.
    ''' </summary>
    Public Function SoldOnAnotherOrder() As Boolean

        If _vehicle.IsSalesOrderRaised And _vehicle.OrderNo <> Id Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' An empty reservation returns False. Only a reservation held for a different customer returns
    ''' True.
    ''' </summary>
    Public Function IsVehicleReservedByOther() As Boolean

        If _vehicle.ReservedCustomerId <> String.Empty And _vehicle.ReservedCustomerId <> Me.CustomerId Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Once a SalesOrder record is loaded, its key is returned unchanged.
    ''' </summary>
    Public Property Id() As String
        Get

            If _dms.RecordExists("SalesOrder") Then Return _dms.Id("SalesOrder")

            Dim newId As String

            Do

                ' Takes the next SALES.QUOTES number and suffixes the user's branch. For example,
                ' number 1234 at branch 5 gives "1234.5".
                newId = _dms.GetNextNumber("SALES.QUOTES") & "." & _dmsUser.BranchNo

                _dms.createrecord("SalesOrder", "VEHICLES.QUOTES", newId, clsDmsData.ReadAction.NoLock)

                Dim col() As String = _dms.record("SalesOrder").StringVal.Split(clsDmsData.AM)
            Loop Until _dms.data("SalesOrder", 1) = ""

            Return _dms.Id("SalesOrder")
        End Get
        Set(ByVal value As String)


            ' Marks the order as recalled, which SelectVehicle and SelectThisVehicle preserve
            ' across vehicle repopulation.
            _recallOrder = True
            ' A bare number gets the user's branch appended, so "1234" at branch 5 becomes
            ' "1234.5". A value that already contains a dot is used as given.
            If value.IndexOf(".") = -1 Then value = value & "." & _dmsUser.BranchNo
            _dms.createrecord("SalesOrder", "VEHICLES.QUOTES", value, clsDmsData.ReadAction.NoLock)
            ' When field 18 of the live record is empty, the same key is reloaded from the cleared
            ' file instead.
            If _dms.data("SalesOrder", 18) = "" Then _dms.createrecord("SalesOrder", "VEHICLES.QUOTES,CLEARED", value, clsDmsData.ReadAction.NoLock)
            _customer = New JalriTo.Customer
            _vehicle = New QualaVel.Vehicle
            _customer.CustomerId = _dms.data("SalesOrder", 1)
            ' A stock number in field 2 takes precedence. The model code in field 3 is used only
            ' when no stock number is stored.
            If _dms.data("SalesOrder", 2) <> "" Then
                _vehicle.StockNo = _dms.data("SalesOrder", 2)
            Else
                _vehicle.ModelCode = _dms.data("SalesOrder", 3)
            End If
            Call PopulateVehicleData()
            ' The Updateable result is cached once, right after the vehicle data has been
            ' populated.
            _isUpdateable = Me.Updateable
        End Set
    End Property

    ''' <summary>
    ''' Does nothing in view-only mode. Otherwise it builds a temporary record with the order key as
    ''' its first attribute, followed by the whole order record, and passes it to
    ''' WIN.VEHICLE.WRITE.SALESORDER.
    ''' </summary>
    Public Sub WriteSalesOrderRecord()

        Try

            If ViewOnly Then Exit Sub

            _dms.CreateRecordOnly("tmpSalesOrder")

            _dms.record("tmpSalesOrder").StringVal = _dms.Id("SalesOrder") & clsDmsData.AM & _dms.record("SalesOrder").StringVal

            _dms.CreateRecordOnly("Result")

            _dms.record("Result") = _dms.CallProg("WIN.VEHICLE.WRITE.SALESORDER", _dms.record("tmpSalesOrder"))


            ' A "0" in field 1 of Result means the write was rejected, and field 2 then carries
            ' the message. Save reads this same Result record after the call.
            If _dms.data("Result", 1) = "0" Then

                clsDmsData.DmsMsgbox(_dms.data("Result", 2), MsgBoxStyle.Exclamation, "Unable to save Sales Order")
                Exit Sub

            End If

        Catch ex As Exception

            ' The error is shown to the user and then rethrown, so callers such as Save still see
            ' the failure.
            WriteDiagnostics("SalesOrder_WriteSalesOrderRecord - Error: " & ex.Message)
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Unable to save Sales Order")
            Throw

        End Try

    End Sub

    Public Sub Save()

        Dim activity As DmsObjects.Functions.ActivityType


        Try

            If ViewOnly Then Exit Sub

            _dms.CreateRecordOnly("OrderDetails")

            ' Field 6 of a freshly created OrderDetails record is reset to 0 on every save attempt
            ' that is not view-only.
            _dms.data("OrderDetails", 6) = 0

            ' When the raised flag in field 18, value 1, is exactly "1", saving is delegated to
            ' RaiseOrder. The defaults, write and log steps below are then skipped.
            If _dms.data("SalesOrder", 18, 1) = "1" Then

                RaiseOrder()

                Me.IsOrderRaisedAlready = False

                Exit Sub

            End If

            If _dms.data("SalesOrder", 18, 2) = "" Then

                ' The date is stamped only once, on the first save, and later saves keep it.
                _dms.dataDate("SalesOrder", 18, 2) = Now.ToShortDateString

            End If

            If _dms.data("SalesOrder", 18, 5) = "" Then

                ' The salesman defaults to the current user, and the same staff number is copied
                ' onto the vehicle.
                _dms.data("SalesOrder", 18, 5) = _dmsUser.StaffNo
                _vehicle.SalesmanNo = _dmsUser.StaffNo

            End If

            If Not _approvalRequested Then

                _dms.data("SalesOrder", 115) = 99

            End If

            If _dms.data("SalesOrder", 129) = "" Then
                _dms.data("SalesOrder", 129) = _dmsUser.BranchNo
            End If


            Call WriteSalesOrderRecord()

            ' A rejected write skips logging, so _logged stays false and a later successful save
            ' still logs.
            If _dms.data("Result", 1) = "0" Then Exit Sub

            If Not _logged Then

                Dim fnc As New DmsObjects.Functions

                ' A non-empty, non-zero raised flag logs a SalesOrder activity. Anything else logs
                ' an Opportunity. The log receives the order number without its branch suffix and
                ' the customer id from field 1.
                If _dms.datanumeric("SalesOrder", 18, 1) <> 0 And _dms.data("SalesOrder", 18, 1) <> "" Then

                    activity = DmsObjects.Functions.ActivityType.SalesOrder

                Else

                    activity = DmsObjects.Functions.ActivityType.Opportunity

                End If

                'Sales note removed
                fnc.AddLog(_dmsUser.StaffNo, activity, "", _dms.Id("SalesOrder").Split(".")(0), _dms.data("SalesOrder", 1), "")

                _logged = True

            End If


        Catch ex As Exception

            WriteDiagnostics("SalesOrder_Save - Error: " & ex.Message)
            Throw


        End Try


    End Sub

    ''' <summary>
    ''' AccessoryAdded is reset before the modal dialog opens, so callers can test it afterwards to
    ''' learn whether an option was picked. Any previous form is disposed before a new one replaces
    ''' it.
    ''' </summary>
    Public Sub ShowDealerOptionForm()

        _fromRecommendationForm = True
        Me.AccessoryAdded = False
        If FrmDealerOption IsNot Nothing Then FrmDealerOption.Dispose()
        FrmDealerOption = New frmDealerOptions(Me, _dms)
        FrmDealerOption.ShowDialog()
    End Sub

    Private Sub AccessoryAddedFromRecommendation(ByVal description As String, ByVal salePrice As String, ByVal selectedAccessoryPageNo As String, ByVal selectedAccessoryVm As String) Handles FrmDealerOption.OptionAddedFromRecommendation

        If _fromRecommendationForm Then

            Me.AccessoryDescription = description

            ' A price such as "100" SVM "20" splits into the price "100" and a special VAT rate of
            ' 20. A separator at position 0 fails the > 0 test, and the whole string then becomes
            ' the price.
            If salePrice.IndexOf(clsDmsData.SVM) > 0 Then
                Me.AccessoryPrice = salePrice.Split(clsDmsData.SVM)(0)
                Me.AccessorySpecialVatRate = salePrice.Split(clsDmsData.SVM)(1)
            Else
                Me.AccessoryPrice = salePrice
            End If


            ' The string arguments are converted to these Integer properties, so non-numeric text
            ' would raise a conversion error here.
            Me.AccessoryPageNo = selectedAccessoryPageNo
            Me.AccessoryVm = selectedAccessoryVm
            Me.AccessoryAdded = True
            ' Closing the form ends the ShowDialog call in ShowDealerOptionForm.
            FrmDealerOption.Close()

        End If

    End Sub

    Public Property AccessoryDescription() As String
    Public Property AccessoryPrice() As String
    Public Property AccessoryAdded() As Boolean

    Public Property AccessoryPageNo As Integer
    Public Property AccessoryVm As Integer
    Public Property AccessorySpecialVatRate As Integer


    ''' <summary>
    ''' Runs a customer search with empty criteria. If no customer is chosen, it returns Nothing and
    ''' leaves the order's fields untouched. A customer with a business name makes the deal Trade;
    ''' otherwise the deal is Retail.
    ''' </summary>
    Public Function SelectCustomer() As JalriTo.Customer


        _customer = New JalriTo.Customer
        _customer.SearchCustomer("")

        If _customer.CustomerId <> "" Then
            _dms.data("SalesOrder", 1) = _customer.CustomerId
            If _customer.BusinessName <> String.Empty Then
                _dms.data("SalesOrder", 18, 12) = DmsObjects.Functions.DealType.Trade
            Else
                _dms.data("SalesOrder", 18, 12) = DmsObjects.Functions.DealType.Retail
            End If

            Return _customer
        Else
            Return Nothing
        End If

    End Function

    Public Function RetrieveCustomerRecord() As JalriTo.Customer

        Return _customer

    End Function

    ''' <summary>
    ''' Any exception is ignored, including the one raised when no customer has been loaded.
    ''' </summary>
    Public Sub ViewCustomer()

        Try

            _customer.DisplayCustomer(False)

        Catch ex As Exception

        End Try


    End Sub


    Public Sub ViewVehicle()

        Try

            _vehicle.showVehicle()

        Catch ex As Exception

        End Try


    End Sub

    Public Property CustomerType() As String
        Get

            Return _dms.data("SalesOrder", 18, 12)

        End Get
        Set(ByVal value As String)

            _dms.data("SalesOrder", 18, 12) = value

        End Set
    End Property

    ''' <summary>
    ''' The getter reads field 128 of the record, not _enquiryNo, so only the record value is ever
    ''' returned.
    ''' </summary>
    Public Shadows Property EnquiryNo() As String
        Get

            Return _dms.data("SalesOrder", 128)

        End Get
        Set(ByVal Value As String)

            _enquiryNo = Value
            _dms.data("SalesOrder", 128) = Value

        End Set
    End Property

    ''' <summary>
    ''' The salesman table, PROFILE.TABLES item 6, is loaded on first use and kept. Like SalesManNo,
    ''' reading this fills in a missing salesman with the current user.
    ''' </summary>
    Public ReadOnly Property SalesManName() As String
        Get

            If Not _dms.RecordExists("SalesmanList") Then

                _dms.createrecord("SalesmanList", "PROFILE.TABLES", "6", clsDmsData.ReadAction.NoLock)

            End If

            If _dms.data("SalesOrder", 18, 5) = "" Then
                _dms.data("SalesOrder", 18, 5) = _dmsUser.StaffNo
            End If


            ' The staff number picks a value position in attribute 1 of the table. For example,
            ' staff number 12 returns the 12th value.
            Return _dms.data("SalesmanList", 1, CInt(_dms.datanumeric("SalesOrder", 18, 5)))


        End Get
    End Property

    Public Property SalesManNo() As String
        Get
            If _dms.data("SalesOrder", 18, 5) = "" Then
                _dms.data("SalesOrder", 18, 5) = _dmsUser.StaffNo
            End If

            Return _dms.data("SalesOrder", 18, 5)

        End Get
        Set(ByVal value As String)
            _dms.data("SalesOrder", 18, 5) = value
        End Set
    End Property

    ''' <summary>
    ''' A new vehicle replaces _vehicle before the chooser opens. If nothing is chosen, a fresh
    ''' empty Vehicle is returned while _vehicle stays the empty one. An exception returns Nothing
    ''' instead.
    ''' </summary>
    Public Function SelectVehicle() As QualaVel.Vehicle

        Try
            _vehicle = New QualaVel.Vehicle
            If _approval Then
                _vehicle.User = QualaVel.Vehicle.lstType.Sales_Manager
            Else
                _vehicle.User = QualaVel.Vehicle.lstType.Sales_Man
            End If

            _vehicle.ChooseVehicle(True)

            If _vehicle.ModelCode = "" And _vehicle.StockNo = "" Then

                Return (New QualaVel.Vehicle)

            Else

                ' Field 14 is cut back to its first value, and fields 5, 6 and 36 are cleared,
                ' before the new vehicle's data is populated.
                _dms.data("SalesOrder", 14) = _dms.data("SalesOrder", 14, 1)
                _dms.data("SalesOrder", 5) = ""
                _dms.data("SalesOrder", 6) = ""
                _dms.data("SalesOrder", 36) = ""

                'will return value 
                Dim recallSalesOrder As Boolean
                recallSalesOrder = _recallOrder

                'so that when we are selecting a vehicle list of dealer options is not deleted
                _recallOrder = False


                PopulateVehicleData()

                ' A stock vehicle held at another branch moves the order key to that branch. For
                ' example, "1234.5" with a vehicle at branch 7 becomes "1234.7".
                If _vehicle.StockNo <> "" And _vehicle.BranchNo <> _dms.Id("SalesOrder").Split(".")(1) Then
                    _dms.Id("SalesOrder") = _dms.Id("SalesOrder").Split(".")(0) & "." & _vehicle.BranchNo
                End If

                _recallOrder = recallSalesOrder
                Return _vehicle


            End If

        Catch ex As Exception

            WriteDiagnostics("SalesOrder_SelectVehicle - Error: " & ex.Message)
            Return Nothing

        End Try


    End Function


    ''' <summary>
    ''' Unlike SelectVehicle, an empty vehicle here leaves the current vehicle and order fields
    ''' unchanged. Errors are only passed to WriteDiagnostics and are never reported to the caller.
    ''' </summary>
    Public Sub SelectThisVehicle(ByVal Veh As QualaVel.Vehicle)

        Try
            If Veh.ModelCode = "" And Veh.StockNo = "" Then

                Exit Sub

            Else

                _vehicle = Veh
                _dms.data("SalesOrder", 14) = _dms.data("SalesOrder", 14, 1)
                _dms.data("SalesOrder", 5) = ""
                _dms.data("SalesOrder", 6) = ""
                _dms.data("SalesOrder", 36) = ""

                'will return value 
                Dim recallSalesOrder As Boolean
                recallSalesOrder = _recallOrder

                'so that when we are selecting a vehicle list of dealer options is not deleted
                _recallOrder = False


                PopulateVehicleData()

                If _vehicle.StockNo <> "" And _vehicle.BranchNo <> _dms.Id("SalesOrder").Split(".")(1) Then
                    _dms.Id("SalesOrder") = _dms.Id("SalesOrder").Split(".")(0) & "." & _vehicle.BranchNo
                End If

                _recallOrder = recallSalesOrder


            End If

        Catch ex As Exception

            WriteDiagnostics("SalesOrder_SelectThisVehicle - Error: " & ex.Message)

        End Try


    End Sub


    Public Function isOrderRaised() As Boolean

        ' The numeric flag is converted implicitly to Boolean, so any non-zero value counts as
        ' raised.
        If _dms.datanumeric("SalesOrder", 18, 1) Then

            Return True

        Else

            Return False

        End If

    End Function

    ''' <summary>
    ''' Any exception, such as no vehicle being loaded, is reported as not invoiced.
    ''' </summary>
    Public Function isInvoiced() As Boolean

        Try

            Return _vehicle.IsInvoiced

        Catch

            Return False

        End Try

    End Function


    Public Function RetrieveVehicleRecord() As QualaVel.Vehicle

        Return _vehicle

    End Function

    Public Sub CancelOrder()
        Try

            Dim frmcanordr As New QualaVel.frmCancelOrder(StockNo)
            frmcanordr.ShowDialog()
            frmcanordr.Dispose()

            ' The second collection reclaims objects whose finalizers ran during the first pass.
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()

        Catch ex As Exception
            WriteDiagnostics("SalesOrder_CancelOrder - Error: " & ex.Message)
        End Try
    End Sub

    Private disposedValue As Boolean

End Class
