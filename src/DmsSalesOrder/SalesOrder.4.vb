' Exposes the sales order's money totals, road fund licence figures and part-exchange (PX) details
' as properties over the shared _dms record "SalesOrder". Each PX sits at value position pxno in
' fields 19–25 and 46–50, and field 23 holds that PX's subvalues. Amounts are held as whole pence
' through datanumeric and returned as "N"-formatted pound strings, so TotalOnRoadPrice,
' TotalAmountFinanced and PxTotalNet parse other properties' formatted output back with CDec. A
' PX's value is field 20 minus field 21 plus field 22, and PxVal, PXSiv and PxOverAllowance each
' rewrite one of these so the total stays balanced. RFLSelect, AddPx, EditPx and PxRemove do
' nothing when _isUpdateable is false, and several VAT getters write "1" into the Model record's
' field 20, so reading them changes that record.
Imports System.Math
Imports System.Drawing.Printing
Imports DorleVo.clsDmsData
Imports DmsSalesOrder.clsSalesOrderLine
Imports MinoZa
Imports DevExpress.XtraEditors.Mask.Design
Imports System.ComponentModel
Imports QualaVel

Partial Public Class SalesOrder
  Implements IDisposable

    Public ReadOnly Property WarrantyTotalSale As String

        Get
            ' Field 12 is the same net warranty figure that OnRoadNettTotal adds, and field 13
            ' value 1 is the VAT that OnRoadVat adds, so this is the warranty total including VAT.
            ' For example, 30000 + 6000 pence gives "360.00".
            Return Format((CDec(_dms.datanumeric("SalesOrder", 12) + _dms.datanumeric("SalesOrder", 13, 1)) / 100), "N")

        End Get
    End Property

    ''' <summary>
    ''' The road fund licence dialog gets this order and the shared data object, plus the CO2 figure
    ''' and new-vehicle flag it works from; a read-only order opens nothing.
    ''' </summary>
    Public Sub RFLSelect()

        If _isUpdateable = True Then
            Dim lfrm As New frmRoadFundLicence(Me, _dms, CO2Emmissions, IsNewVehicle)
            lfrm.ShowDialog()
        End If

    End Sub
    Public ReadOnly Property RFLDescription As String

        Get
            Return _dms.data("SalesOrder", 15, 3)
        End Get
    End Property

    Public ReadOnly Property RFLPreVatSale As String

        Get
            ' Pre-VAT and total both read field 15 value 2 and RFLVat is a constant zero, so the
            ' licence is carried with no VAT and both figures always match.
            Return _dms.datamr2("SalesOrder", 15, 2)
        End Get
    End Property
    Public ReadOnly Property RFLVat As String

        Get
            Return "0.00"

        End Get
    End Property

    Public ReadOnly Property RFLTotalSale As String

        Get
            Return _dms.datamr2("SalesOrder", 15, 2)

        End Get
    End Property
    Public ReadOnly Property PxCount As Integer

        Get
            Dim lLines As Integer
            ' Field 20 (the SIV values) decides how many PXs the order has, so a PX counts only
            ' once it has a value in that field.
            Dim lField As Integer = 20

            ' lLines starts at 0, so this returns the Dcount itself, or 0 if the count is not
            ' positive.
            If _dms.Dcount("SalesOrder", lField) > lLines Then lLines = _dms.Dcount("SalesOrder", lField)

            Return lLines

        End Get
    End Property

    Public Property PxOverAllowance(PxNo As Integer) As String

        Get
            Return _dms.datamr2("SalesOrder", 22, PxNo)
        End Get
        Set(value As String)

            Dim overAllowance As Integer = _dms.datanumeric("SalesOrder", 22, PxNo)
            ' The current total value is captured before field 22 changes; clearing field 20 and
            ' writing the same total back through PxVal then puts the difference into the SIV. For
            ' example, with SIV 500000 and allowance 50000 (total 5,500.00), setting "1000" gives
            ' field 22 = 100000 and field 20 = 550000 - 100000 = 450000.
            Dim lPxVal = PxVal(PxNo)
            _dms.datamr2("SalesOrder", 22, PxNo) = value

            ' PxVal only recomputes field 20 when that field is empty, so this clear must come
            ' before the PxVal assignment.
            _dms.Data("SalesOrder", 20, PxNo) = "" 'clear PX siv to ensure value is recalculated in cust details
            PxVal(PxNo) = lPxVal

        End Set

    End Property
    Public Property PXSiv(pxno As Integer)


        Get
            Return _dms.datamr2("SalesOrder", 20, pxno)
        End Get
        Set(value)

            ' The over-allowance absorbs the SIV change so the PX total stays the same. For
            ' example, with SIV 500000 and allowance 50000, setting "5200" gives allowance 50000 -
            ' (520000 - 500000) = 30000 and SIV 520000. Field 22 must be adjusted before field 20
            ' is overwritten, because it uses the old SIV.
            _dms.datanumeric("SalesOrder", 21, pxno) = 0
            _dms.datanumeric("SalesOrder", 22, pxno) = _dms.datanumeric("SalesOrder", 22, pxno) - (CDec(value) * 100 - _dms.datanumeric("SalesOrder", 20, pxno))
            _dms.datamr2("SalesOrder", 20, pxno) = value

        End Set
    End Property
    Public Function AddPx() As Vehicle()

        Dim lfrm As frmPartExchange
        If _isUpdateable = False Then Return Nothing

        ' A new PX takes the next position after the current count, so this depends on field 20
        ' having no gaps.
        lfrm = New frmPartExchange(_dms, (PxCount + 1))
        lfrm.ShowDialog()
        lfrm.Dispose()

        ' After the dialog is disposed, two full collections with finalizer waits run before the
        ' PX vehicle array is returned.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        ' This is the array held in _pxVehicles; a read-only order returns Nothing instead.
        Return _pxVehicles

    End Function

    Public Function RetrievePxRecord() As Vehicle()

        Return _pxVehicles

    End Function

    ''' <summary>Total Px Purchase Price</summary>
    Public ReadOnly Property TotalPxSalePrice As String

        Get
            Dim lTotalPx As Integer

            For i = 1 To PxCount
                ' The sale prices are held in subvalue 31 of each PX in field 23, in pence. The
                ' running total is an Integer, so a sum above Integer range throws.
                lTotalPx += _dms.datanumeric("SalesOrder", 23, i, 31)
            Next i

            Return Format((lTotalPx / 100), "N")

        End Get

    End Property

    Public Property PxUnderWrittenNotes(PxNo As Integer) As String

        Get
            ' Field 23 holds one value per PX with many subvalues: 1 make, 2 model, 3 reg, 4 model
            ' code, 8 settlement, 12 reconditioning, 14 mileage, 15 MOT expiry, 22 reg date, 25
            ' colour, 27 vehicle type, 28 VAT status, 31 sale price, 32 notes, 33 chassis, 34
            ' engine, 35 boat name.
            Return _dms.data("SalesOrder", 23, PxNo, 32)

        End Get

        Set(value As String)
            _dms.data("SalesOrder", 23, PxNo, 32) = value

        End Set

    End Property
    Public Property PxSalePrice(PxNo As Integer) As String

        Get
            Return _dms.datamr2("SalesOrder", 23, PxNo, 31)
        End Get
        Set(value As String)
            _dms.datamr2("SalesOrder", 23, PxNo, 31) = value
        End Set

    End Property

    Public Sub EditPx(pxNo As Integer, Optional IsAmandable As Boolean = True)

        Dim lfrm As frmPartExchange

        If _isUpdateable = False Then Exit Sub

        ' This opens the same part-exchange form as AddPx, but on an existing position.
        ' IsAmandable is passed through to the form.
        lfrm = New frmPartExchange(_dms, pxNo, IsAmandable)
        lfrm.ShowDialog()
        lfrm.Dispose()

    End Sub


    ''' <summary>Remove PX line from Order</summary>
    Public Sub PxRemove(pxno As Integer)
        If _isUpdateable = False Then Exit Sub


        ' The three checks run in order and each stops the removal with a message: the PX is
        ' adopted on the vehicle record, settlement is already paid (field 46 is set and field 50
        ' is above zero), or the linked stock vehicle has costs posted.
        If _vehicle.DmsObject.data("Vehicle", 19, 11, pxno) <> "" Then
            DmsMsgbox("Part Exchange Already Adopted!", MsgBoxStyle.Exclamation, "Remove PX")
            Exit Sub
        End If

        If _vehicle.DmsObject.data("Vehicle", 37) <> "" Then
            If _dms.data("SalesOrder", 46, pxno) <> "" And _dms.datanumeric("Salesorder", 50, pxno) > 0 Then
                DmsMsgbox("Settlement already paid on Part Exchange!", MsgBoxStyle.Exclamation, "Remove PX")
                Exit Sub
            End If

            'Check if any costs are logged against the PX car
            _dms.CreateRecordOnly("tmp")
            ' The PX stock reference from the vehicle record keys a temporary record.
            ' WIN.VEHICLE.DETAILS fills that record, and its field 119 is then tested for costs.
            _dms.data("tmp", 1) = _vehicle.DmsObject.data("Vehicle", 37, 1, pxno)
            _dms.record("tmp") = _dms.CallProg("WIN.VEHICLE.DETAILS", _dms.record("tmp"))

            Dim lArray() = _dms.record("tmp").stringval.Split(AM)
            If _dms.datanumeric("tmp", 119) <> 0 Then
                DmsMsgbox("Part Exchange has costs posted!", MsgBoxStyle.Exclamation, "Remove Px")
                Exit Sub
            End If

        End If

        ' Fields 19 to 25 and 46 to 50 all hold one value per PX, so each one must lose the same
        ' position to keep the PXs aligned.
        For lLine = 19 To 25
            _dms.Delete("SalesOrder", lLine, pxno)
        Next lLine

        _dms.Delete("SalesOrder", 46, pxno)
        _dms.Delete("SalesOrder", 47, pxno)
        _dms.Delete("SalesOrder", 48, pxno)
        _dms.Delete("SalesOrder", 49, pxno)
        _dms.Delete("SalesOrder", 50, pxno)
        ' The PX stock reference is copied into order field 124 before the next line deletes it
        ' from the vehicle record; reversing these steps would copy an empty or wrong value.
        _dms.data("SalesOrder", 124, -1) = _vehicle.DmsObject.data("Vehicle", 37, 1, pxno)


        _vehicle.DmsObject.delete("Vehicle", 37, 1, pxno)
    End Sub

    Public ReadOnly Property PxMake(PxNo As Integer) As String

        Get
            Return _dms.data("SalesOrder", 23, PxNo, 1)
        End Get

    End Property

    Public ReadOnly Property PxModel(pxno As Integer) As String
        Get
            Return _dms.data("SalesOrder", 23, pxno, 2)
        End Get

    End Property

    Public Property PxModelCode(pxno As Integer) As String

        Get
            Return _dms.data("SalesOrder", 23, pxno, 4)
        End Get

        Set(value As String)

            _dms.data("SalesOrder", 23, pxno, 4) = value
            ' Setting the model code also reads the VEHICLE.MODELS record it keys. Fields 1 and 2
            ' of that record overwrite the PX make and model, which is why PxMake and PxModel are
            ' read-only.
            _dms.createrecord("tmpModel", "VEHICLE.MODELS", _dms.data("SalesOrder", 23, pxno, 4), ReadAction.Read)
            _dms.data("SalesOrder", 23, pxno, 1) = _dms.data("tmpModel", 1)
            _dms.data("SalesOrder", 23, pxno, 2) = _dms.data("tmpModel", 2)

        End Set

    End Property
    Public Property PxChassis(pxno As Integer) As String
        Get
            Return _dms.data("SalesOrder", 23, pxno, 33)
        End Get
        Set(value As String)
            _dms.data("SalesOrder", 23, pxno, 33) = value
        End Set
    End Property
    Public Property PXEngineNo(pxno As Integer) As String
        Get
            Return _dms.data("SalesOrder", 23, pxno, 34)
        End Get
        Set(value As String)
            _dms.data("SalesOrder", 23, pxno, 34) = value
        End Set
    End Property

    ''' <summary>Creates new PX customer vehicle only</summary>
    Public Sub populatePxCustomerRecord(PxNo As Integer)
        'Create Px customer Record
        If _dms.data("SalesOrder", 19, PxNo) = "" Then
            ' Runs only when the PX has no customer number yet, so repeated calls do not create
            ' duplicates. A new CUSTOMER number is taken and stored before the record is created
            ' under that key.
            _dms.data("SalesOrder", 19, PxNo) = _dms.GetNextNumber("CUSTOMER")
            _dms.createrecord("PxCustomer", "CUSTOMERS.VEHICLES", _dms.data("SalesOrder", 19, PxNo), ReadAction.Create)

            ' Each "." in the model code becomes a value mark, so a dotted code is stored as
            ' separate values.
            _dms.data("PxCustomer", 1) = _dms.data("SalesOrder", 23, PxNo, 4).Replace(".", VM)
            _dms.data("PxCustomer", 2) = _dms.data("SalesOrder", 23, PxNo, 3)
            _dms.data("PxCustomer", 3) = _dms.data("SalesOrder", 23, PxNo, 25)
            _dms.data("PxCustomer", 13, 2) = _dms.data("SalesOrder", 23, PxNo, 22)
            _dms.data("PxCustomer", 23) = _dms.data("SalesOrder", 23, PxNo, 14)
            _dms.data("PxCustomer", 24, 2) = [Date]()
            ' The order's whole field 19 is copied here, not just this PX's value.
            _dms.data("PxCustomer", 30) = _dms.data("SalesOrder", 19)
            ' The chassis number goes into both field 7 and field 8 of the customer vehicle
            ' record.
            _dms.data("PxCustomer", 7, 1) = _dms.data("SalesOrder", 23, PxNo, 33)
            _dms.data("PxCustomer", 8, 1) = _dms.data("SalesOrder", 23, PxNo, 33)
            _dms.data("PxCustomer", 9, 1) = _dms.data("SalesOrder", 23, PxNo, 34)
            ' Nothing reaches storage until this write, so an exception in the copies above leaves
            ' the order with a number but no saved customer vehicle record.
            _dms.WriteRecord("PxCustomer")

        End If

    End Sub

    Public Property PxVehicleType(PxNo As Integer) As String

        Get
            Return (_dms.data("SalesOrder", 23, PxNo, 27))
        End Get
        Set(value As String)
            _dms.data("SalesOrder", 23, PxNo, 27) = value
        End Set

    End Property
    Public Property PxMileage(PxNo As Integer) As String

        Get
            Return _dms.data("SalesOrder", 23, PxNo, 14)
        End Get

        Set(value As String)
            _dms.data("SalesOrder", 23, PxNo, 14) = value
        End Set

    End Property
    Public Property PxMotExpiry(PxNo As Integer) As String

        Get
            Return _dms.data("SalesOrder", 23, PxNo, 15)
        End Get
        Set(value As String)
            _dms.data("SalesOrder", 23, PxNo, 15) = value
        End Set

    End Property
    Public Property PxColour(PxNo As Integer) As String

        Get
            Return _dms.data("SalesOrder", 23, PxNo, 25)
        End Get
        Set(value As String)
            _dms.data("SalesOrder", 23, PxNo, 25) = value
        End Set

    End Property
    Public Property PxReg(pxno As Integer) As String
        Get
            Return _dms.data("SalesOrder", 23, pxno, 3)
        End Get
        Set(value As String)
            _dms.data("SalesOrder", 23, pxno, 3) = value
        End Set
    End Property
    Public Property BoatName(pxno As Integer) As String


        Get
            Return _dms.data("SalesOrder", 23, pxno, 35)
        End Get
        Set(value As String)
            _dms.data("SalesOrder", 23, pxno, 35) = value
        End Set
    End Property
    Public Property PxRegDate(PxNo As Integer)

        Get
            Return _dms.data("SalesOrder", 23, PxNo, 22)
        End Get
        Set(value)
            _dms.data("SalesOrder", 23, PxNo, 22) = value

        End Set

    End Property
    Public Property PxVal(pxno As Integer) As String

        Get
            ' The value is field 20 minus field 21 plus field 22, in pence. PXPurchaseVAT,
            ' PxTotalPurchaseVat and PxTotalNet use the same combination.
            Return Format((_dms.datanumeric("SalesOrder", 20, pxno) - _dms.datanumeric("SalesOrder", 21, pxno) + _dms.datanumeric("SalesOrder", 22, pxno)) / 100, "N")
        End Get
        Set(value As String)
            ' The pound string is turned into pence. For example, "5500" gives 550000; with SIV
            ' 500000 the allowance becomes 50000. If field 20 is empty, the SIV is worked back
            ' from the current allowance instead.
            Dim lPxValue As Integer = CDec(value) * 100
            If _dms.data("SalesOrder", 20, pxno) = "" Then
                _dms.datanumeric("SalesOrder", 20, pxno) = lPxValue - _dms.datanumeric("SalesOrder", 22, pxno)
            Else
                _dms.datanumeric("SalesOrder", 22, pxno) = (lPxValue - _dms.datanumeric("SalesOrder", 20, pxno))
            End If
            _dms.data("SalesOrder", 21, pxno) = "" 'new px value cleared to trigger recalc
            ' The entered value in pence is also copied into subvalue 20 of the PX's field 23
            ' entry.
            _dms.datanumeric("SalesOrder", 23, pxno, 20) = lPxValue

        End Set

    End Property

    ''' <summary>Px purchase vat .....if purchased from private individual</summary>
    Public ReadOnly Property PXPurchaseVAT(pxno As Integer)
        Get
            ' The figure is computed only when subvalue 5 equals 2; otherwise this returns
            ' Nothing, not "0.00". VatRate is taken as hundredths of a percent. For example, if
            ' VatRate(1) returned 2000, 550000 pence would give 550000 * 2000 / 10000 / 100 =
            ' "1,100.00".
            If _dms.data("SalesOrder", 23, pxno, 5) = 2 Then
                Dim lPxAmount As Long = _dms.datanumeric("SalesOrder", 20, pxno) - _dms.datanumeric("SalesOrder", 21, pxno) + _dms.datanumeric("SalesOrder", 22, pxno)
                Return Format((lPxAmount * VatRate(1) / 10000 / 100), "N")
            End If
            Return Nothing

        End Get
    End Property
    Public Property PxVatStatus(PxNo As Integer) As String
        Get
            Return _dms.data("SalesOrder", 23, PxNo, 28)
        End Get

        Set(value As String)
            _dms.data("SalesOrder", 23, PxNo, 28) = value
        End Set

    End Property

    ''' <summary>Px Settlement value in pence</summary>
    Public Property PxSettlement(pxno As Integer) As String

        Get
            Return _dms.datamr2("SalesOrder", 23, pxno, 8)
        End Get

        Set(value As String)

            _dms.datamr2("SalesOrder", 23, pxno, 8) = value
            ' The settlement is written both to field 23 subvalue 8 and to field 47, because
            ' PxTotalSettlement and PxTotalNet sum field 47. Subvalue 6 is set to 1 for any
            ' non-zero settlement and to 0 otherwise.
            _dms.datamr2("SalesOrder", 47, pxno) = value

            If CDec(value) <> 0 Then
                _dms.datanumeric("SalesOrder", 23, pxno, 6) = 1
            Else
                _dms.datanumeric("SalesOrder", 23, pxno, 6) = 0
            End If
        End Set

    End Property

    Public ReadOnly Property PxTotalNet As String

        Get

            Dim lPxCount As Integer = PxCount
            ' PxTotalSettlement returns a formatted pound string, so it is parsed back and scaled
            ' to pence before being taken off the summed PX values.
            Dim lPxSettlement As Decimal = CDec(PxTotalSettlement) * 100
            Dim lPxTotalNet As Decimal = _dms.sumdata("SalesOrder", 20) - _dms.sumdata("SalesOrder", 21) + _dms.sumdata("SalesOrder", 22) - lPxSettlement

            Return Format((lPxTotalNet / 100), "N")

        End Get

    End Property


    Public ReadOnly Property PxTotalReconditioning As String

        Get

            Dim lPxTotal As Decimal

            For i = 1 To PxCount
                ' Reconditioning is held per PX in field 23 subvalue 12, in pence. Only positions
                ' 1 to PxCount are summed.
                lPxTotal += _dms.datanumeric("SalesOrder", 23, i, 12)
            Next

            Return Format(lPxTotal / 100, "N")

        End Get

    End Property

    Public Property PxReconditioning(PxNo As Integer) As String

        Get

            Return _dms.datamr2("SalesOrder", 23, PxNo, 12)

        End Get

        Set(value As String)

            _dms.datamr2("SalesOrder", 23, PxNo, 12) = value

        End Set

    End Property

    Public ReadOnly Property PxTotalSiv As String

        Get
            Dim lPxTotalSiv As Long
            ' The SIV total is all field 20 values minus all field 21 values; the over-allowance
            ' in field 22 is left out.
            lPxTotalSiv = _dms.sumdata("SalesOrder", 20) - _dms.sumdata("SalesOrder", 21)
            Return Format((lPxTotalSiv / 100), "N")

        End Get

    End Property
    Public ReadOnly Property PxTotalSettlement As String

        Get
            Dim lPxCount As Integer = PxCount
            Return Format((CDec(_dms.sumdata("SalesOrder", 47)) / 100), "N")
        End Get

    End Property

    Public ReadOnly Property PxTotalPurchaseVat As String

        Get

            Dim lPxCount As Integer = PxCount
            Dim lPxVat As Decimal

            Try

                For i = 1 To lPxCount
                    ' Only PXs whose VAT status (subvalue 28) is 1 count here. This is a different
                    ' test from PXPurchaseVAT, which checks subvalue 5.
                    If _dms.datanumeric("SalesOrder", 23, i, 28) = 1 Then
                        lPxVat += (_dms.datanumeric("SalesOrder", 20, i) - _dms.datanumeric("SalesOrder", 21, i) + _dms.datanumeric("SalesOrder", 22, i)) * VatRate(1) / 10000
                    End If
                Next

                Return Format(lPxVat / 100, "N")

            Catch

                ' On any error inside the loop the user sees the message and Nothing is returned.
                ' TotalAmountFinanced passes that result to CDec.
                DmsMsgbox("Error : " & Err.Description)
                Return Nothing

            End Try


        End Get

    End Property

    Public ReadOnly Property OnRoadNettTotal As String
        Get

            Dim lTotalSale As Integer 'Pence
            'Total On Road Price......(Net prices)
            lTotalSale = CInt(_dms.datanumeric("SalesOrder", 4) + _dms.sumdata("SalesOrder", 6) + _dms.datanumeric("SalesOrder", 14, 1) + _dms.datanumeric("SalesOrder", 44)) + _dms.datanumeric("SalesOrder", 15, 2) + _dms.sumdata("SalesOrder", 8) + _dms.datanumeric("SalesOrder", 12)

            Return Format(lTotalSale / 100, "N")

        End Get

    End Property
    Public ReadOnly Property OnRoadVat As String

        Get
            Dim lTotalVat As Integer 'pence
            Dim lIndex As Integer
            Dim lCashbackVat As Integer
            Dim lSaleVat As Integer

            ' If the Model VAT code is empty it is filled with "1" on the shared record, so
            ' reading this property can change model data.
            If _dms.data("Model", 20) = "" Then _dms.data("Model", 20) = "1"

            'Total On Road Price......(Vat)
            lTotalVat = _dms.sumdata("SalesOrder", 9) + _dms.datanumeric("SalesOrder", 13, 1)
            For i = 1 To _dms.Dcount("SalesOrder", 6)
                'get stockrecord setup
                lIndex = _dms.locate("FactoryOptions", _vehicle.DmsObject.data("SalesOrder", 5, i), 1)
                If (_vehicle.VehicleType = Vehicle.NewUsed.ForcedNew And _dms.datanumeric("FactoryOptions", 7, lIndex) <> 1) Then

                    lCashbackVat = CInt(_dms.datanumeric("SalesOrder", 6, i) * VatRate(1) / 10000) 'calculate cashback vat
                    lTotalVat += lCashbackVat
                End If
            Next i
            ' When field 2 is set, sale-price and cashback VAT are added only if vehicle field 9
            ' is "0". When field 2 is empty they are always added, at the model's VAT code. For
            ' example, 1000000 pence at a rate of 2000 adds 200000.
            If _dms.data("SalesOrder", 2) <> "" Then
                If _vehicle.DmsObject.data("Vehicle", 9) = "0" Then 'VAT only applicable to BIK Vehicle
                    If _dms.data("Model", 20) = "" Then _dms.data("Model", 20) = "1"
                    lSaleVat = CInt(_dms.datanumeric("SalesOrder", 4) * VatRate(_dms.data("Model", 20)) / 10000)
                    lCashbackVat = CInt(_dms.datanumeric("SalesOrder", 14, 1) * VatRate(_dms.data("Model", 20)) / 10000)
                    lTotalVat += lSaleVat + lCashbackVat
                End If
            Else
                lSaleVat = CInt(_dms.datanumeric("SalesOrder", 4) * VatRate(_dms.data("Model", 20)) / 10000)
                lCashbackVat = CInt(_dms.datanumeric("SalesOrder", 14, 1) * VatRate(_dms.data("Model", 20)) / 10000)
                lTotalVat += lSaleVat + lCashbackVat
            End If
            ' Any positive VAT from a recommendation replaces everything added up above.
            If _totalVatFromRecommendation > 0 Then lTotalVat = _totalVatFromRecommendation
            Return Format(lTotalVat / 100, "N")
        End Get

    End Property

    Public ReadOnly Property TotalOnRoadPrice As String
        Get

            ' Both parts are formatted strings, so they are parsed back with CDec before adding.
            ' This relies on the "N" format parsing again in the current culture.
            Return Format(CDec(OnRoadNettTotal) + CDec(OnRoadVat), "N")

        End Get

    End Property

    Public ReadOnly Property TotalAmountFinanced As String

        Get

            ' An empty field 17 value 2 means no finance, so an empty string is returned. Any
            ' conversion failure below also gives an empty string, not an error.
            If _dms.data("SalesOrder", 17, 2) = "" Then
                Return ""
            End If

            Try
                ' Field 17 value 2 and the PX purchase VAT are both subtracted from the total
                ' on-road price.
                Return Format(CDec(TotalOnRoadPrice) - CDec(_dms.datamr2("SalesOrder", 17, 2)) - CDec(PxTotalPurchaseVat), "N")
            Catch
                Return ""
            End Try

        End Get

    End Property

    Public Property FinanceResidualValue As String

        Get
            Return _dms.datamr2("SalesOrder", 17, 18)

        End Get
        Set(value As String)
            _dms.datamr2("SalesOrder", 17, 18) = value

        End Set

    End Property

    Public ReadOnly Property VehicleAndDeliverySalePriceincVat As Decimal

        Get

            Dim lTotalSale As Integer = _dms.datanumeric("SalesOrder", 4)

            ' A VAT code that is empty or "0" is written back as "1" on the shared Model record.
            If _dms.data("Model", 20) = "" Or _dms.data("Model", 20) = "0" Then _dms.data("Model", 20) = "1" 'VatCode 0% set to 1....for purpose of addition
            If _vehicle.DmsObject.data("Vehicle", 9) = "0" Or _dms.data("SalesOrder", 2) = "" Then '(BIK VEHICLE)

                Dim lBikVatRate As Decimal
                ' IndexOf(".") = 0 means vehicle field 9 starts with ".". Only then is a zero rate
                ' used; otherwise the model's rate applies.
                If _vehicle.DmsObject.data("Vehicle", 9).IndexOf(".") = 0 Then
                    '0%
                    lBikVatRate = 0
                Else
                    lBikVatRate = VatRate(_dms.data("Model", 20))
                End If

                ' The sale price in pence is grossed up and truncated. For example, 1000000 at a
                ' rate of 2000 gives 1000000 * 12000 / 10000 = 1200000.
                lTotalSale = CInt(Int(lTotalSale * (10000 + lBikVatRate) / 10000))

                lBikVatRate = VatRate(1) 'VAT.20
                'else default for cashback
                lTotalSale += Int(_dms.sumdata("SalesOrder", 14, 1) * (10000 + lBikVatRate) / 10000)

            Else
                ' Outside the zero-or-empty branch, field 40 is added to the net price with no VAT
                ' worked out here. The result is in pence even though the return type is Decimal.
                lTotalSale += _dms.datanumeric("SalesOrder", 40)
            End If

            Return lTotalSale

        End Get

    End Property

    Private ReadOnly Property VehicleVatRate As Decimal

        Get

            Dim lVatRate As Decimal
            If _dms.data("Model", 20) = "" Or _dms.data("Model", 20) = "0" Then _dms.data("Model", 20) = "1" 'VatCode 0% set to 1....for purpose of addition
            ' The branch test and the leading "." check match VehicleAndDeliverySalePriceincVat;
            ' any other case falls back to VatRate(2).
            If _vehicle.DmsObject.data("Vehicle", 9) = "0" Or _dms.data("SalesOrder", 2) = "" Then '(BIK VEHICLE)

                If _vehicle.DmsObject.data("Vehicle", 9).IndexOf(".") = 0 Then
                    '0%
                    lVatRate = 0
                Else

                    lVatRate = VatRate(_dms.data("Model", 20))
                End If
            Else

                lVatRate = VatRate(2)

            End If

            Return lVatRate
        End Get
    End Property

    Public ReadOnly Property FullRetailPricePreVat As Decimal

        Get
            Dim lTotalSale As Integer = 0

            'calculate Additional Options sale price
            lTotalSale += _dms.datanumeric("SalesOrder", 35) + _dms.sumdata("SalesOrder", 36) + _dms.datanumeric("SalesOrder", 39) + _dms.datanumeric("SalesOrder", 38) + _dms.datanumeric("SalesOrder", 13, 1)
            'Add any factory options on the Vehicle
            For lLine = 1 To _dms.Dcount("SalesOrder", 37)
                ' Each factory option's sale price is held in subvalue 1 of its field 37 line, in
                ' pence.
                lTotalSale += _dms.datanumeric("SalesOrder", 37, lLine, 1)
            Next lLine

            If _dms.data("Model", 20) = "" Or _dms.data("Model", 20) = "0" Then _dms.data("Model", 20) = "1" 'VatCode 0% set to 1....for purpose of addition
            ' The road fund licence amount in field 15 value 2 is added with no VAT, matching
            ' RFLVat. The total is an Integer in pence, so Int changes nothing, and the value
            ' returned is pence, not pounds.
            lTotalSale += _dms.datanumeric("SalesOrder", 15, 2)
            lTotalSale = Int(lTotalSale)

            Return lTotalSale

        End Get

    End Property

End Class
