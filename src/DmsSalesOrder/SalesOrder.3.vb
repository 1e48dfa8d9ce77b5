' Keeps the option, VAT and warranty parts of the order held in the "SalesOrder" record of _dms.
' Factory options are copied from the "FactoryOptions" record into parallel order fields 5, 6, 14,
' 31, 36 and 43. Dealer options sit in fields 7, 8, 9, 32, 37, 41 and 42, with discount data in
' 135 and 140, and warranty data in fields 10 to 13, 33 and 38. Every entry must be added and
' removed at the same position in all of its fields. Most edits end by raising RefreshFigures, and
' the total properties sum the display tables, so a table must be rebuilt before its totals are
' read.
Imports DorleVo
Imports System.ComponentModel
Imports QualaVel
' ReadAction is named where used: imported here, Enum.Format hid Visual Basic's Format.
'Imports DorleVo.clsDmsData.ReadAction
Imports System.Runtime.InteropServices.ComTypes
Imports System.Drawing
Imports HpiDeal
Imports DmsObjects
Imports PrideRel
Imports PrideRel.DynamicArray

Partial Public Class SalesOrder
    Implements IDisposable

#Region "Class variables"

#End Region

#Region "Vat and Valuing"

    ''' <summary>
    ''' Returns the rate for a VAT code as the stored value times 10000; callers multiply a price by
    ''' it and divide by 10000. For example, a stored "0.2" gives 2000, and a price of 10000 then
    ''' yields 10000 * 2000 / 10000 = 2000.
    ''' </summary>
    Friend ReadOnly Property VatRate(ByVal Rate As String) As Decimal
        Get
            ' When order field 123 holds "1" or "3", every code gives a zero rate, before any rate
            ' record is read.
            If _dms.data("SalesOrder", 123, 1) = "1" Or _dms.data("SalesOrder", 123, 1) = "3" Then
                Return CDec("0.00")
            End If



            ' The rate record is read only when no "Vat" record exists yet, so later calls reuse
            ' whatever was loaded first.
            If Not _dms.RecordExists("Vat") Then
                _dms.createrecord("Vat", "PARAMETERS", "VAT.RATES." & _dmsUser.CompanyNo)
                ' If the company-specific record has an empty first field, it is replaced by the
                ' record without a company suffix.
                If _dms.data("Vat", 1, 0) = "" Then _dms.createrecord("Vat", "PARAMETERS", "VAT.RATES") 'Fall back to old divisionless vat rate
            End If

            ' Code "0", an empty code or a non-numeric code returns zero, so CInt below only ever
            ' sees numeric text.
            If Rate = "0" Or Not IsNumeric(Rate) Then
                Return CDec("0.00")
            Else
                Return CDec(_dms.data("Vat", 2, CInt(Rate))) * 10000
            End If

        End Get
    End Property


    ''' <summary>
    ''' Adds the option on the clicked row to the order. It stops when the order is not editable,
    ''' when the vehicle has a stock number, or while the option list is being filled.
    ''' </summary>
    Private Sub FactOptTable_RowSelected(ByVal RowNo As Integer) Handles FactOptTable.RowSelected
        Try
            If Not _isUpdateable Then Exit Sub 'If not in edit mode then do not add option
            If _vehicle.StockNo <> "" Then Exit Sub 'If this is a used vehicle then do not add options here
            If _NoFactOptRowSelectedEvent Then Exit Sub 'If we are not listing options due to initialising the form then skip row select event

            Dim i As Integer
            Dim aElement As Integer
            Dim DNo As Integer

            ' Column 6 of the row holds the option number. Locating it in order field 5 returns
            ' its position, or 0 when it is absent, so selecting an option twice adds nothing.
            i = _dms.locate("SalesOrder", FactOptTable.data(RowNo, 6, 1), 5, 0)
            If i <> 0 Then Exit Sub 'Option already added

            ' The option is appended after the existing entries. With two options already on the
            ' order, it goes to position 3 of each parallel field.
            aElement = _dms.Dcount("SalesOrder", 5) + 1

            DNo = _dms.locate("FactoryOptions", FactOptTable.data(RowNo, 6, 1), 1, 0)

            _dms.data("SalesOrder", 5, aElement) = FactOptTable.data(RowNo, 6, 1)
            _dms.data("SalesOrder", 6, aElement) = _dms.data("FactoryOptions", 3, DNo)
            ' Field 14 is written one position further along than the other fields. The deselect
            ' handler deletes at the same +1 offset, so the two must stay in step.
            _dms.data("SalesOrder", 14, aElement + 1) = _dms.data("FactoryOptions", 7, DNo)

            _dms.data("SalesOrder", 31, aElement) = _dms.data("FactoryOptions", 5, DNo)

            _dms.data("SalesOrder", 36, aElement) = _dms.data("FactoryOptions", 3, DNo)

            ' Field 43 is forced to "0" for a VAT-free order or an option flagged "1" in its field
            ' 7; otherwise it is left empty.
            If VatFree Or _dms.data("FactoryOptions", 7, DNo) = "1" Then
                _dms.data("SalesOrder", 43, aElement) = "0"
            Else
                _dms.data("SalesOrder", 43, aElement) = ""
            End If

            ' The edited order record is copied to the vehicle's object so both hold the same data
            ' before the figures refresh.
            _vehicle.DmsObject.record("SalesOrder") = _dms.record("SalesOrder")
            RaiseEvent RefreshFigures()

        Catch ex As Exception
            WriteDiagnostics("SalesOrder_FactOptTable_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' These totals sum the table as last built, not the order record, so they lag any edit until
    ''' the table is rebuilt.
    ''' </summary>
    Public ReadOnly Property FactOptTotalPreVatSale As String
        Get
            Return FactOptTable.SumColumn(3)
        End Get
    End Property

    Public ReadOnly Property FactOptTotalVat As String
        Get
            Return FactOptTable.SumColumn(4)
        End Get
    End Property

    ''' <summary>
    ''' "N" formatting adds thousands separators and two decimals, for example 1234.5 plus 246.9
    ''' gives "1,481.40".
    ''' </summary>
    Public ReadOnly Property FactOptTotalSale
        Get
            Return Format((CDec(FactOptTable.SumColumn(3)) + CDec(FactOptTable.SumColumn(4))), "N")
        End Get
    End Property

    ''' <summary>
    ''' FactoryOptionNo is a position in order field 5. The option number stored there is matched
    ''' against column 6 of each table row, and that row's price plus VAT is returned. "0.00" is
    ''' returned when no row matches or a conversion fails inside the loop.
    ''' </summary>
    Public ReadOnly Property FactOptTotalSale(FactoryOptionNo As Integer)
        Get
            Dim dNo As Integer

            dNo = _dms.data("SalesOrder", 5, FactoryOptionNo)
            Try
                For i As Integer = 1 To FactOptTable.RowCount
                    If FactOptTable.data(i, 6, 1) = dNo Then
                        Return Format((CDec(FactOptTable.data(i, 3, 1)) + CDec(FactOptTable.data(i, 4, 1))), "N")
                    End If
                Next
            Catch
                Return "0.00"
            End Try
            Return "0.00"
        End Get
    End Property

    ''' <summary>
    ''' Uses the same lookup as the per-option total but returns column 2. It gives "" when the loop
    ''' throws and Nothing when no row matches.
    ''' </summary>
    Public ReadOnly Property FactOptDescription(FactoryOptionNo As Integer)
        Get
            Dim dNo As Integer

            dNo = _dms.data("SalesOrder", 5, FactoryOptionNo)
            Try
                For i As Integer = 1 To FactOptTable.RowCount
                    If FactOptTable.data(i, 6, 1) = CStr(dNo) Then
                        Return FactOptTable.data(i, 2, 1)
                    End If
                Next
            Catch
                Return ""
            End Try
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Removes the row's option from every parallel factory option field at its located position,
    ''' so entries after it shift down together. The vehicle copy and the refresh happen even when
    ''' the option was not on the order.
    ''' </summary>
    Private Sub FactOptTable_RowdeSelected(ByVal rowno As Integer) Handles FactOptTable.RowDeselected
        'Default Factory option has been deleected
        Dim dno As Integer

        Try
            If Not _isUpdateable Then Exit Sub

            dno = _dms.locate("SalesOrder", FactOptTable.data(rowno, 6, 1), 5, 0)
            If dno > 0 Then
                _dms.Delete("SalesOrder", 5, dno)
                _dms.Delete("SalesOrder", 6, dno)
                _dms.Delete("SalesOrder", 14, dno + 1)
                _dms.Delete("SalesOrder", 31, dno)
                _dms.Delete("SalesOrder", 36, dno)
                _dms.Delete("SalesOrder", 43, dno)
            End If
            _vehicle.DmsObject.record("SalesOrder") = _dms.record("SalesOrder")
            RaiseEvent RefreshFigures()
        Catch ex As Exception
            WriteDiagnostics("SalesOrder_FactOptTable_RowdeSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Menu item 0 opens the discount form for the clicked factory option. The retail value (field
    ''' 36) and sale price (field 6) it returns are written back, then the table is rebuilt so the
    ''' totals pick up the new prices.
    ''' </summary>
    Private Sub FactOptTable_MenuClick(ByVal RowNo As Integer, ByVal MenuNo As Integer) Handles FactOptTable.MenuClick
        Dim pNo As Integer
        Dim iFactOpt As Integer
        Dim discountForm As frmDiscount
        Dim vatAmount As Integer

        Try
            If Not _isUpdateable Then Exit Sub
            If CShort("0") = MenuNo Then 'Discount selected

                ' Users holding privilege "6166" cannot discount.
                If _dmsUser.HasPrivilege("6166") Then Exit Sub



                pNo = 0
                pNo = _dms.locate("SalesOrder", FactOptTable.data(RowNo, 6, 1), 5, 0)
                iFactOpt = _dms.locate("FactoryOptions", FactOptTable.data(RowNo, 6, 1), 1, 0)
                If pNo = 0 Then Exit Sub
                vatAmount = 0
                ' VAT uses the model's VAT code (Model field 20) and is held in the same units as
                ' datanumeric. For example, a sale value of 150000 at rate 2000 gives 30000, and
                ' the form then receives 300 VAT and a total of 1800 after dividing by 100.
                If VatRate(_dms.data("Model", 20)) > 0 Then vatAmount = CInt((_dms.datanumeric("SalesOrder", 6, pNo) * VatRate(_dms.data("Model", 20))) / 10000)
                discountForm = New frmDiscount(_dms.data("FactoryOptions", 2, iFactOpt), _dms.datamr2("SalesOrder", 36, pNo), _dms.datamr2("SalesOrder", 6, pNo), VatRate(_dms.data("Model", 20)), vatAmount / 100, (_dms.datanumeric("SalesOrder", 6, pNo) + vatAmount) / 100)
                discountForm.AllowRetailChange = True
                discountForm.ShowDialog()
                _dms.datamr2("SalesOrder", 36, pNo) = discountForm.Retail
                _dms.datamr2("SalesOrder", 6, pNo) = discountForm.SalePrice
                discountForm.Dispose()
                discountForm = Nothing
                FactoryOptionTable(FactOptTable)
                RaiseEvent RefreshFigures()
            End If

        Catch ex As Exception
            WriteDiagnostics("SalesOrder_FactOptTable_MenuClick - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a user-defined factory option to the vehicle's model through the server and then
    ''' reloads the whole factory option list. Cancelling the dialog leaves everything unchanged.
    ''' </summary>
    Public Sub addNewFactOpt()
        Dim frmNewFactOption As frmNewFactoryOption

        Try
            frmNewFactOption = New frmNewFactoryOption

            If frmNewFactOption.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If


            'Add a custom factory option record to the model

            _dms.CreateRecordOnly("Result")
            ' A scratch "Params" record carries the model code, description and price to the
            ' server program. The first field of the returned "Result" record is read as the new
            ' option number.
            _dms.createrecord("Params", "PARAMETERS", "JUNK", clsDmsData.ReadAction.IAdd)
            _dms.data("Params", 1) = _vehicle.ModelCode
            _dms.data("Params", 2) = frmNewFactOption.Description
            _dms.data("Params", 3) = frmNewFactOption.Price

            _dms.record("Result") = _dms.CallProg("WIN.ADD.FACT.OPT", _dms.record("Params"))

            ' The new option number is appended to the model's factory options, or starts the list
            ' when there are none. The option list is then rebuilt from Model 23 as it stands.
            If _dms.data("Model", 23) <> "" Then _dms.data("Model", 23, _dms.Dcount("Model", 23) + 1) = _dms.data("Result", 1, 0) Else _dms.data("Model", 23) = _dms.data("Result", 1, 0)

            ' The list request pairs the model code with the model's updated option numbers, and
            ' the reply replaces the whole "FactoryOptions" record before the report is redrawn.
            _dms.data("tmpFactOpts", 1) = _vehicle.ModelCode
            _dms.data("tmpFactOpts", 2) = _dms.data("Model", 23)

            _dms.record("FactoryOptions") = _dms.CallProg("WIN.VEHICLE.FACT.OPT.LIST", _dms.record("tmpFactOpts"))
            FactoryOptionReport(FactOptReport)
            RaiseEvent RefreshFigures()

        Catch ex As Exception
            WriteDiagnostics("SalesOrder_addNewFactOpt - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Dealer Options"

#Region "Class variables"

#End Region

#Region "Dealer Options"

    ''' <summary>
    ''' Appends a dealer option at the next position of field 7 and writes each parallel field at
    ''' that same position. Field 9 gets the sale price plus VAT, for example "1000" and "200" give
    ''' 1200.
    ''' </summary>
    Public Sub AddDealerOption(ByVal Description As String, ByVal SalePrice As String, ByVal Vat As String, ByVal Cost As String, ByVal VatCode As String, ByVal OtherData As String, ByVal Retail As String)
        Dim aElement As Integer

        aElement = _dms.Dcount("SalesOrder", 7) + 1
        _dms.data("SalesOrder", 7, aElement) = Description 'Description
        _dms.data("SalesOrder", 8, aElement) = SalePrice
        Try
            ' Empty or non-integer text makes CInt throw; the error is swallowed, so field 9 is
            ' simply not written for this entry, as for the inter-branch delivery added with empty
            ' prices.
            _dms.data("SalesOrder", 9, aElement) = CInt(SalePrice) + CInt(Vat)
        Catch
        End Try
        _dms.data("SalesOrder", 32, aElement) = Cost
        _dms.data("SalesOrder", 37, aElement) = Retail
        _dms.data("SalesOrder", 41, aElement) = VatCode
        ' Value 1 of field 42 is a running number, one more than the one on the last existing
        ' entry. If the last entry holds 7, the new one gets 8.
        _dms.data("SalesOrder", 42, aElement, 1) = _dms.datanumeric("SalesOrder", 42, _dms.Dcount("SalesOrder", 42), 1) + 1
        _dms.data("SalesOrder", 42, aElement, 2) = OtherData 'Record type
        RaiseEvent RefreshFigures()
    End Sub

    ''' <summary>
    ''' Loads the branch's default dealer options for a new or used vehicle and appends each to the
    ''' order. It adds road fund licence figures for new vehicles and then re-adds the inter-branch
    ''' delivery charge when it applies.
    ''' </summary>
    Private Sub AddDefaultOptions()
        Dim pNo As String
        Dim rNo As Integer

        If _vehicle.VehicleType = Vehicle.NewUsed.NewVehicle Then
            pNo = "DEFAULT.DEALER.OPTIONS.NEW." & _dmsUser.BranchNo
        Else
            pNo = "DEFAULT.DEALER.OPTIONS.USED." & _dmsUser.BranchNo
        End If

        _dms.createrecord("Options", "MODEL.DATA", pNo)
        For i As Integer = 1 To _dms.Dcount("Options", 1)
            ' The VAT argument is price times rate divided by 10000. It reaches AddDealerOption as
            ' text, where CInt rounds it.
            AddDealerOption(_dms.data("Options", 1, i), _dms.datanumeric("Options", 2, i, 1), (_dms.datanumeric("Options", 2, i, 1) * VatRate(_dms.data("Options", 4, i))) / 10000, _dms.datamr2("Options", 3, i), _dms.data("Options", 4, i), "", _dms.datanumeric("Options", 2, i))
        Next

        If _vehicle.VehicleType = Vehicle.NewUsed.NewVehicle Then
            If _dms.data("Model", 57) <> "" Then 'Add Road Fund License as dealer option
                _dms.createrecord("RflPrices", "MODEL.DATA", "RFL.PRICES")
                ' The number in Model field 57 picks a position in the "RFL.PRICES" record. That
                ' record's fields 3, 2 and 1 fill values 1, 2 and 3 of order field 15, in that
                ' reversed order.
                _dms.data("SalesOrder", 15, 1) = _dms.data("RflPrices", 3, _dms.datanumeric("Model", 57))
                _dms.data("SalesOrder", 15, 2) = _dms.data("RflPrices", 2, _dms.datanumeric("Model", 57))
                _dms.data("SalesOrder", 15, 3) = _dms.data("RflPrices", 1, _dms.datanumeric("Model", 57))
            End If
        End If


        'Remove Inter Branch Delivery if it exists
        rNo = _dms.locate("SalesOrder", "Inter-Branch Delivery", 7)
        If rNo <> 0 Then
            ' Only an entry whose type (field 42 value 2) is "33" is removed, so an ordinary
            ' option with the same description stays. Only the first match by description is
            ' checked.
            If _dms.data("SalesOrder", 42, rNo, 2) = "33" Then 'Inter branch delivery marker
                _dms.Delete("SalesOrder", 7, rNo)
                _dms.Delete("SalesOrder", 8, rNo)
                _dms.Delete("SalesOrder", 9, rNo)
                _dms.Delete("SalesOrder", 32, rNo)
                _dms.Delete("SalesOrder", 37, rNo)
                _dms.Delete("SalesOrder", 41, rNo)
                _dms.Delete("SalesOrder", 42, rNo)
                RaiseEvent RefreshFigures()
            End If
        End If

        'Check if vehicle in stock at another branch and adding inter branch delivery if appropriate
        If _dmsUser.BranchNo <> _vehicle.BranchNo Then
            'Does vehicle branch have a matrix defined
            Dim pString As String = _vehicle.BranchNo
            ' The matrix is read for the vehicle's branch, and its value at the user's branch
            ' number becomes the delivery cost. No charge is added when that value is empty.
            _dms.createrecord("DeliveryMatrix", "PARAMETERS", "DELIVERY.MATRIX." & pString)
            If _dms.data("DeliveryMatrix", 1, _dmsUser.BranchNo) <> "" Then
                AddDealerOption("Inter-Branch Delivery", "", "", _dms.data("DeliveryMatrix", 1, _dmsUser.BranchNo), "", "33", "")

            End If
        End If

    End Sub


    ''' <summary>
    ''' Rebuilds the dealer option table from field 7 onward and adds a final "Add New Dealer
    ''' Option" row. It also fills "tmpAccessory" with the stock number at position 1 and each
    ''' option description at the positions after it, for GetAccessoryRecord.
    ''' </summary>
    Public Sub DealerOptionTable(ByVal Dms_Table As DmsTable)
        Dim Rowdata As DynamicArray
        Dim OptCount As Integer
        Dim tmpString2 As String
        Dim Counter As Integer

        DealerOptTable = Dms_Table

        With DealerOptTable
            .ClearTable()
            .Cols = 4
            .ColHeaderDesc(1) = "Description"
            .ColWidth(1) = 225
            .ColHeaderDesc(2) = "Price"
            .ColWidth(2) = 70
            .ColJustification(2) = HorizontalAlignment.Right
            .ColHeaderDesc(3) = "VAT"
            .ColWidth(3) = 70
            .ColJustification(3) = HorizontalAlignment.Right
            .ColHeaderDesc(4) = "Total"
            .ColWidth(4) = 70
            .ColJustification(4) = HorizontalAlignment.Right
            ' With privilege "6166" the first menu item only changes its label; index 0 still
            ' reaches the discount case, which then exits.
            If _dmsUser.HasPrivilege("6166") Then
                .CreateMenu("Discount (Disable)", "Add New Option", "Remove Option")
            Else
                .CreateMenu("Discount", "Add New Option", "Remove Option")
            End If
        End With

        OptCount = _dms.Dcount("SalesOrder", 7)
        _dms.CreateRecordOnly("tmpAccessory")
        _dms.data("tmpAccessory", 1, 0) = StockNo


        For Counter = 1 To OptCount
            tmpString2 = _dms.data("SalesOrder", 9)
            Rowdata = New DynamicArray
            Rowdata.Replace(1, _dms.data("SalesOrder", 7, Counter))
            Rowdata.Replace(2, _dms.datamr2("SalesOrder", 8, Counter))
            Rowdata.Replace(3, _dms.datamr2("SalesOrder", 9, Counter))
            ' Column 4 is written twice, and the second value, formatted with an empty pattern, is
            ' the one the row keeps.
            Rowdata.Replace(4, Format(CDec(_dms.datamr2("SalesOrder", 8, Counter)) + CDec(_dms.datamr2("SalesOrder", 9, Counter)), "0.00"))
            tmpString2 = Format(CDec(_dms.datamr2("SalesOrder", 8, Counter)) + CDec(_dms.datamr2("SalesOrder", 9, Counter)), "")
            Rowdata.Replace(4, tmpString2)

            DealerOptTable.AddRow(Rowdata, False)
            _dms.data("tmpAccessory", Counter + 1, 0) = _dms.data("SalesOrder", 7, Counter)
        Next

        ' The trailing add row is why DealerOptionCount subtracts one, and why the row-select
        ' handler treats any row past the option count as a request for a new option.
        DealerOptTable.AddRow({"Add New Dealer Option"}, False)

    End Sub

    Public Function GetAccessoryRecord()
        Return _dms.record("tmpAccessory")
    End Function

    Public ReadOnly Property DealerOptTotalPreVatSale As String
        Get
            Return DealerOptTable.SumColumn(2)
        End Get
    End Property

    ''' <summary>
    ''' optionNo is a table row, which matches a field 7 position because the table is built in that
    ''' order.
    ''' </summary>
    Public ReadOnly Property DealerOptPreVatSale(optionNo As Integer) As String
        Get
            Return Format(CDec(DealerOptTable.data(optionNo, 2, 1)), "N")
        End Get
    End Property

    ''' <summary>
    ''' Field 140 is filled only by the discount menu.
    ''' </summary>
    Public ReadOnly Property DealerOptDiscountValue(optionNo As Integer) As String
        Get
            Return _dms.data("SalesOrder", 140, optionNo)
        End Get
    End Property

    Public ReadOnly Property DealerOptTotalVat As String
        Get
            Return DealerOptTable.SumColumn(3)
        End Get
    End Property

    Public ReadOnly Property DealerOptTotalSale
        Get
            Return Format((CDec(DealerOptTable.SumColumn(2)) + CDec(DealerOptTable.SumColumn(3))), "N")
        End Get
    End Property

    Public ReadOnly Property DealerOptTotalSale(ByVal optionNo As Integer)
        Get
            Return Format((CDec(DealerOptTable.data(optionNo, 2, 1)) + CDec(DealerOptTable.data(optionNo, 3, 1))), "N")
        End Get
    End Property

    Public ReadOnly Property DealerOptDescription(ByVal optionNo As Integer)
        Get
            Return DealerOptTable.data(optionNo, 1, 1)
        End Get
    End Property

    Public ReadOnly Property DealerOptionCost(ByVal optionNo As Integer) As String
        Get
            Return _dms.datamr2("SalesOrder", 32, optionNo)
        End Get
    End Property

    Public ReadOnly Property DealerOptionVatCode(ByVal optionNo As Integer) As Integer
        Get
            Return _dms.datanumeric("SalesOrder", 41, optionNo)
        End Get
    End Property

    Public ReadOnly Property DealerOptionCount
        Get
            Return DealerOptTable.RowCount - 1
        End Get
    End Property

    ''' <summary>
    ''' Clicking the trailing add row opens the dealer option form. Any earlier form is disposed
    ''' first so only one instance stays handled.
    ''' </summary>
    Private Sub DealerOptTable_RowSelected(ByVal RowNo As Integer) Handles DealerOptTable.RowSelected
        '--New option to be added
        If _isUpdateable Then
            If RowNo > _dms.Dcount("SalesOrder", 7) Then
                If FrmDealerOption IsNot Nothing Then FrmDealerOption.Dispose()
                FrmDealerOption = New frmDealerOptions(Me, _dms)
                FrmDealerOption.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changes made in the dealer option form are passed on as a figures refresh.
    ''' </summary>
    Private Sub frmDealerOption_optionChanged() Handles FrmDealerOption.optionChanged
        RaiseEvent RefreshFigures()
    End Sub

    ''' <summary>
    ''' menuNo 0 discounts the row, 1 opens the add form and 2 removes the option; the string cases
    ''' are compared as numbers.
    ''' </summary>
    Private Sub DealerOptTable_MenuClick(ByVal rowNo As Integer, ByVal menuNo As Integer) Handles DealerOptTable.MenuClick
        If Not _isUpdateable Then Exit Sub

        Select Case menuNo
            Case "0" 'Discount
                If _dmsUser.HasPrivilege("6166") Then Exit Sub
                ' The form receives the description, retail (field 37), sale price (field 8), the
                ' rate for the option's VAT code, the VAT (field 9) and the combined total divided
                ' by 100.
                Using discountForm As New frmDiscount(_dms.data("SalesOrder", 7, rowNo), _dms.datamr2("SalesOrder", 37, rowNo), _dms.datamr2("SalesOrder", 8, rowNo), VatRate(_dms.data("SalesOrder", 41, rowNo)), _dms.datamr2("SalesOrder", 9, rowNo), CDec(_dms.datanumeric("SalesOrder", 8, rowNo) + _dms.datanumeric("SalesOrder", 9, rowNo)) / 100)

                    discountForm.ShowDialog()
                    _dms.datamr2("SalesOrder", 8, rowNo) = discountForm.SalePrice
                    _dms.datamr2("SalesOrder", 9, rowNo) = discountForm.VatTotal
                    _dms.datamr2("SalesOrder", 140, rowNo) = discountForm.DiscountValue
                    ' When field 42 value 5 holds a base cost, the cost in field 32 becomes that
                    ' base plus, if value 4 is non-zero, sale * v4 / (10000 + v4). For example,
                    ' base 5000, v4 2000 and sale 12000 give 5000 + 2000 = 7000.
                    If _dms.data("SalesOrder", 42, rowNo, 5) <> "" Then 'Add discount for cost to go forward when invoicing
                        Dim costValue As Integer = _dms.datanumeric("SalesOrder", 42, rowNo, 5)
                        If _dms.datanumeric("SalesOrder", 42, rowNo, 4) <> 0 Then
                            costValue += (_dms.datanumeric("SalesOrder", 8, rowNo, 1) * _dms.datanumeric("SalesOrder", 42, rowNo, 4)) / (10000 + _dms.datanumeric("SalesOrder", 42, rowNo, 4))
                        End If
                        _dms.datanumeric("SalesOrder", 32, rowNo) = costValue
                    End If

                    If discountForm.TotalPrice <> "" Then
                        _dms.datamr2("SalesOrder", 135, rowNo) = discountForm.TotalPrice
                        ' The field 9 terms cancel, so VAT becomes the cash total minus the sale
                        ' price. For example, a total of 12000 with a sale price of 10000 leaves
                        ' 2000.
                        _dms.datanumeric("SalesOrder", 9, rowNo) = _dms.datanumeric("SalesOrder", 9, rowNo) + _dms.datanumeric("SalesOrder", 135, rowNo) - _dms.datanumeric("SalesOrder", 8, rowNo) - _dms.datanumeric("SalesOrder", 9, rowNo)
                    Else
                        _dms.data("SalesOrder", 135, rowNo) = "" 'User has deleted the cash discounted price
                    End If

                End Using

                RaiseEvent RefreshFigures()

            Case "1" 'Add Dealer Option
                If FrmDealerOption IsNot Nothing Then FrmDealerOption.Dispose()
                FrmDealerOption = New frmDealerOptions(Me, _dms)
                FrmDealerOption.ShowDialog()

            Case "2" 'Remove Dealer option
                ' Once the order is raised, the entry stays in place marked "(Deleted)" with
                ' zeroed values, so positions of later entries do not move. Before that it is
                ' deleted from each parallel field.
                If isOrderRaised() Then
                    _dms.data("SalesOrder", 7, rowNo) = "(Deleted) " & _dms.data("SalesOrder", 7, rowNo)
                    _dms.data("SalesOrder", 8, rowNo) = 0
                    _dms.data("SalesOrder", 9, rowNo) = 0
                    _dms.data("SalesOrder", 32, rowNo) = 0
                    _dms.data("SalesOrder", 37, rowNo) = 0
                    _dms.data("SalesOrder", 41, rowNo) = ""
                    _dms.data("SalesOrder", 42, rowNo) = ""
                Else
                    _dms.Delete("SalesOrder", 7, rowNo)
                    _dms.Delete("SalesOrder", 8, rowNo)
                    _dms.Delete("SalesOrder", 9, rowNo)
                    _dms.Delete("SalesOrder", 32, rowNo)
                    _dms.Delete("SalesOrder", 37, rowNo)
                    _dms.Delete("SalesOrder", 41, rowNo)
                    _dms.Delete("SalesOrder", 42, rowNo)
                End If
                RaiseEvent RefreshFigures()
        End Select

    End Sub

#End Region

#End Region

#Region "Warranty"
    ''' <summary>
    ''' Opens the warranty form for an editable order. After disposal, two collect-and-finalize
    ''' passes run so that objects released by finalizers in the first pass are reclaimed in the
    ''' second.
    ''' </summary>
    Public Sub WarrantySelect()
        If Not _isUpdateable Then Exit Sub

        Dim warrantyForm As New frmWarranty(Me, _dms)

        warrantyForm.ShowDialog()
        warrantyForm.Dispose()
        warrantyForm = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        GC.WaitForPendingFinalizers()


    End Sub

    ''' <summary>
    ''' The sale price is stored in both fields 12 and 38, and the cost in field 13 value 2 and
    ''' field 33. The description goes to field 10 value 2, which WarrantyDescription prefers.
    ''' </summary>
    Public Sub AddNewWarranty(ByVal miles As String, ByVal term As String, ByVal salePrice As String, ByVal vat As String, ByVal cost As String, ByVal description As String)
        _dms.data("SalesOrder", 10, 0) = miles
        _dms.data("SalesOrder", 11, 0) = term
        _dms.data("SalesOrder", 12, 0) = salePrice
        _dms.data("SalesOrder", 13, 0) = vat
        _dms.data("SalesOrder", 13, 2) = cost
        _dms.data("SalesOrder", 33, 0) = cost
        _dms.data("SalesOrder", 38, 0) = salePrice
        _dms.data("SalesOrder", 10, 2) = description
    End Sub

    Public ReadOnly Property WarrantyCost As String
        Get
            Return _dms.datamr2("SalesOrder", 33, 0)
        End Get
    End Property

    ''' <summary>
    ''' Without a stored description, the text is built from field 10 value 1 and field 11, for
    ''' example "60" and "3" give "60k miles, 3 Years". Nothing is returned when field 10 is empty.
    ''' </summary>
    Public ReadOnly Property WarrantyDescription As String
        Get
            If _dms.data("SalesOrder", 10, 2) <> "" Then
                Return _dms.data("SalesOrder", 10, 2)
            ElseIf _dms.data("SalesOrder", 10, 0) <> "" Then
                Return _dms.data("SalesOrder", 10, 1) & "k miles, " & _dms.data("SalesOrder", 11, 0) & " Years"
            End If
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property WarrantyPreVatSale As String
        Get
            Return _dms.datamr2("SalesOrder", 12, 0)
        End Get
    End Property

    Public ReadOnly Property WarrantyVat As String
        Get
            Return _dms.datamr2("SalesOrder", 13, 1)
        End Get
    End Property

#End Region

#Region "Setup"

#Region "Class variables"



#End Region

#End Region

#Region "Common"

#End Region

End Class
