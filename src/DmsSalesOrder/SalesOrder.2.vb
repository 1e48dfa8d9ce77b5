' Builds and maintains the factory-option part of a sales order held in the shared _dms record
' store. PopulateVehicleData fills the "SalesOrder" record and the "FactoryOptions" working list,
' either from model defaults or from a stocked vehicle. FactoryOptionTable and FactoryOptionReport
' then render that list and mark the options already present in SalesOrder field 5. Row toggles
' and the Discount menu edit SalesOrder in place, rebuild the report and raise RefreshFigures. The
' total properties read their figures back from the report's cells, so they depend on
' FactoryOptionReport having been run first.
Option Explicit On

Imports System.Windows.Forms
Imports QualaVel
Imports DorleVo
Imports DmsObjects

Partial Public Class SalesOrder
    Implements IDisposable

#Region "Decleration"

#Region "Embedded Classes"

#End Region

#Region "Private Variables"


#End Region

#Region "Public Variables"

    ' Repeats of StockNo (SalesOrder.5.vb) and VatFree (SalesOrder.6.vb), left as notes:
    'Public Property StockNo As String

    'Public ReadOnly Property VatFree As Boolean
#End Region

#End Region


#Region "Vehicle Changed"


#End Region

#Region "Procedures & Functions"

#Region "Populate Vehicle Data"

    ''' <summary>
    ''' Loads the "Model" record for the vehicle's model code, rebuilds "FactoryOptions", and
    ''' (unless _recallOrder is True) writes prices and option positions into "SalesOrder". The
    ''' source of those values depends on whether the vehicle has a stock number.
    ''' </summary>
    Private Sub PopulateVehicleData()
        Try
            ' An empty stock number means an order placed against a model, so prices, flags and
            ' the option list all come from the VEHICLE.MODELS record.
            If _vehicle.StockNo = "" Then
                _dms.createrecord("Model", "VEHICLE.MODELS", _vehicle.ModelCode)
                ' With _recallOrder True the order's saved fields are kept. Only the Model and
                ' FactoryOptions working records, and field 18 values 14 and 15, are refreshed.
                If _recallOrder = False Then
                    _dms.set_data("SalesOrder", 3, 0, 0, _vehicle.ModelCode)
                    _dms.set_data("SalesOrder", 4, 0, 0, _dms.get_data("Model", 17))
                    _dms.set_data("SalesOrder", 34, 0, 0, _dms.get_data("Model", 22))
                    _dms.set_data("SalesOrder", 39, 0, 0, _dms.get_data("Model", 21))
                    ' Field 14 value 1 holds the vehicle-level flag from Model field 21. Each
                    ' option's own flag sits one position higher, at value n+1 for option n, which
                    ' is why later code reads field 14 at a located position plus one.
                    _dms.set_data("SalesOrder", 14, 1, 0, _dms.get_data("Model", 21))
                    _dms.set_data("SalesOrder", 30, 0, 0, _dms.get_data("Model", 19))
                    _dms.set_data("SalesOrder", 35, 0, 0, _dms.get_data("Model", 17))
                End If
                _dms.set_data("SalesOrder", 18, 14, 0, 0)
                _dms.set_data("SalesOrder", 18, 15, 0, _dms.get_data("Model", 16))
                _dms.CreateRecordOnly("FactoryOptions")
                _dms.CreateRecordOnly("tmpFactOpts")
                _dms.set_data("tmpFactOpts", 1, 0, 0, _vehicle.ModelCode)
                _dms.set_data("tmpFactOpts", 2, 0, 0, _dms.get_data("Model", 23))
                ' The option list comes from the WIN.VEHICLE.FACT.OPT.LIST program, fed a
                ' tmpFactOpts record holding the model code and Model field 23. Its result
                ' replaces FactoryOptions wholesale.
                _dms.set_record("FactoryOptions", _dms.CallProg("WIN.VEHICLE.FACT.OPT.LIST", _dms.get_record("tmpFactOpts")))
                ' Taken after all model-based fields are written, so the vehicle's copy of the
                ' order includes them.
                _vehicle.SalesOrderRecord = _dms.get_record("SalesOrder")

            Else
                ' Stocked vehicle: the option list is fetched only for new vehicles; other
                ' vehicles keep the empty FactoryOptions created just below.
                _dms.createrecord("Model", "VEHICLE.MODELS", _vehicle.ModelCode)
                Try
                    _dms.CreateRecordOnly("FactoryOptions")
                    If _vehicle.VehicleType = Vehicle.NewUsed.NewVehicle Then
                        _dms.CreateRecordOnly("tmpFactOpts")
                        _dms.set_data("tmpFactOpts", 1, 0, 0, _vehicle.ModelCode)
                        ' When the model has no Model field 23 value, the vehicle's own option
                        ' list (Vehicle field 2) is written into it before the request record is
                        ' built.
                        If _dms.get_data("Model", 23) = "" Then _dms.set_data("Model", 23, 0, 0, _vehicle.DmsObject.get_data("Vehicle", 2))
                        _dms.set_data("tmpFactOpts", 2, 0, 0, _dms.get_data("Model", 23))
                        _dms.set_data("tmpFactOpts", 3, 0, 0, _vehicle.DmsObject.get_data("Vehicle", 2))
                        If _dms.get_data("Model", 23) IsNot "" Then _dms.set_record("FactoryOptions", _dms.CallProg("WIN.VEHICLE.FACT.OPT.LIST", _dms.get_record("tmpFactOpts")))
                    End If
                Catch
                    ' Any failure while fetching options leaves an empty FactoryOptions, so the
                    ' rest of the fill still runs.
                    _dms.CreateRecordOnly("FactoryOptions")
                End Try
                If _recallOrder = False Then
                    _dms.set_data("SalesOrder", 3, 0, 0, _vehicle.ModelCode)
                    _dms.set_data("SalesOrder", 2, 0, 0, _vehicle.StockNo)
                    _dms.set_data("SalesOrder", 18, 14, 0, _vehicle.DmsObject.get_data("Vehicle", 8))
                    _dms.set_data("SalesOrder", 18, 15, 0, _vehicle.DmsObject.get_data("Vehicle", 10))
                    Dim lngLocate As Int32
                    ' Walks each option code on the vehicle (Vehicle field 2, value intCount).
                    ' Codes not in FactoryOptions are skipped and leave their positions unwritten,
                    ' so positions in fields 5, 6 and 36 follow the vehicle's option order rather
                    ' than a compacted list.
                    For intCount As Int32 = 1 To _vehicle.DmsObject.get_Dcount("Vehicle", 2)
                        lngLocate = _dms.locate("FactoryOptions", _vehicle.DmsObject.get_data("Vehicle", 2, intCount), 1)
                        If lngLocate <> 0 Then
                            ' Per-option flag goes to field 14 at intCount+1, matching the layout
                            ' set at value 1 above.
                            _dms.set_data("SalesOrder", 14, intCount + 1, 0, _dms.get_data("FactoryOptions", 7, lngLocate))
                            _dms.set_data("SalesOrder", 5, intCount, 0, _vehicle.DmsObject.get_data("Vehicle", 2, intCount))
                            If _vehicle.VehicleType = Vehicle.NewUsed.NewVehicle Then
                                _dms.set_data("SalesOrder", 6, intCount, 0, _dms.get_data("FactoryOptions", 3, lngLocate))
                                _dms.set_data("SalesOrder", 36, intCount, 0, _dms.get_data("FactoryOptions", 3, lngLocate))
                                _dms.set_data("SalesOrder", 14, intCount + 1, 0, _dms.get_data("FactoryOptions", 7, lngLocate))

                            Else
                                ' Options on vehicles that are not new are carried at zero in both
                                ' price fields 6 and 36.
                                _dms.set_data("SalesOrder", 6, intCount, 0, 0)
                                _dms.set_data("SalesOrder", 36, intCount, 0, 0)

                            End If

                        End If
                    Next
                    ' A zero in Vehicle field 8 (also copied to field 18 value 14 above) falls
                    ' back to model prices. Otherwise VehicleCosts supplies fields 4 and 35 and
                    ' the field 14 value 1 flag.
                    If _vehicle.DmsObject.get_datanumeric("Vehicle", 8) = 0 Then
                        _dms.set_data("SalesOrder", 4, 0, 0, _dms.get_data("Model", 17))
                        _dms.set_data("SalesOrder", 35, 0, 0, _dms.get_data("Model", 17))
                        _dms.set_data("SalesOrder", 14, 1, 0, _dms.get_data("Model", 21))
                    Else
                        _dms.set_data("SalesOrder", 4, 0, 0, _vehicle.DmsObject.get_data("VehicleCosts", 1))
                        _dms.set_data("SalesOrder", 35, 0, 0, _vehicle.DmsObject.get_data("VehicleCosts", 1))
                        _dms.set_data("SalesOrder", 14, 1, 0, _vehicle.DmsObject.get_data("VehicleCosts", 4))
                    End If

                    If _vehicle.VehicleType = Vehicle.NewUsed.NewVehicle Then _dms.set_data("SalesOrder", 31, 0, 0, _vehicle.DmsObject.get_data("VehicleCosts", 8))
                    _dms.set_data("SalesOrder", 34, 0, 0, _vehicle.DmsObject.get_data("VehicleCosts", 9))
                    _dms.set_data("SalesOrder", 39, 0, 0, _vehicle.DmsObject.get_data("VehicleCosts", 4))
                    _dms.set_data("SalesOrder", 30, 0, 0, _vehicle.DmsObject.get_data("VehicleCosts", 7))


                    ' One pass per entry in Vehicle field 3, copying the entry and its
                    ' VehicleCosts subvalues into the parallel SalesOrder fields 7, 8, 9, 32, 37
                    ' and 42. Field 37 receives the same subvalue 1 as field 8.
                    For intCount As Int32 = 1 To _vehicle.DmsObject.get_Dcount("Vehicle", 3)
                        _dms.set_data("SalesOrder", 7, intCount, 0, _vehicle.DmsObject.get_data("Vehicle", 3, intCount))
                        _dms.set_data("SalesOrder", 8, intCount, 0, _vehicle.DmsObject.get_data("VehicleCosts", 3, intCount, 1))
                        _dms.set_data("SalesOrder", 9, intCount, 0, _vehicle.DmsObject.get_data("VehicleCosts", 3, intCount, 2))
                        _dms.set_data("SalesOrder", 32, intCount, 0, _vehicle.DmsObject.get_data("VehicleCosts", 3, intCount, 3))
                        _dms.set_data("SalesOrder", 37, intCount, 0, _vehicle.DmsObject.get_data("VehicleCosts", 3, intCount, 1))

                        ' Field 42 gets a number one above the first subvalue of its current last
                        ' value. For example, if the last value's first subvalue is 3, the new
                        ' entry gets 4.
                        _dms.set_data("SalesOrder", 42, intCount, 0, _dms.get_datanumeric("SalesOrder", 42, _dms.get_Dcount("SalesOrder", 42), 1) + 1)
                        _dms.set_data("SalesOrder", 42, intCount, 2, _vehicle.DmsObject.get_data("VehicleCosts", 3, intCount, 4))
                    Next

                End If
            End If
        Catch ex As Exception
            ' Errors are logged and swallowed, so a failure part-way leaves SalesOrder partly
            ' filled.
            WriteDiagnostics("SalesOrder_PopulateVehicleData - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Factory Options (Table)"

    ''' <summary>
    ''' Counts the values in SalesOrder field 5, which holds one option number per option on the
    ''' order.
    ''' </summary>
    Public ReadOnly Property factoryOptionCount As Integer
        Get
            Return _dms.get_Dcount("SalesOrder", 5)

        End Get
    End Property


#Region "Factory Option"

#Region "Factory Option Table"

    ''' <summary>
    ''' Fills a DmsTable with one row per FactoryOptions entry, limited to the vehicle's own options
    ''' when it has a stock number. Columns 1 and 6 are zero-width, and column 6 holds the option
    ''' number that ties a row back to FactoryOptions and SalesOrder.
    ''' </summary>
    Friend Sub FactoryOptionTable(ByRef FactoryOptionTable As DorleVo.DmsTable)
        Try
            Dim intCount As Int32, lngLocate As Int32
            Dim intRows As PrideRel.DynamicArray
            Dim lngCount As Int64, lngLocate2 As Int64
            Dim dblVat As Double
            Dim aryData() As String


            ' The table is kept in FactOptTable so other members of the class work on the same
            ' control.
            FactOptTable = FactoryOptionTable

            FactOptTable.SuspendLayout()


            ' Set before clearing and rebuilding so row-selection handling ignores check changes
            ' made while loading; it is cleared once all rows are in.
            _NoFactOptRowSelectedEvent = True
            With FactOptTable
                .ClearTable()
                .Cols = 6
                .set_ColWidth(1, 0)
                .set_ColHeaderDesc(2, "Description")
                .set_ColWidth(2, 200)
                .set_ColHeaderDesc(3, "Price")
                .set_ColWidth(3, 70)
                .set_ColJustification(3, HorizontalAlignment.Right)
                .set_ColHeaderDesc(4, "VAT")
                .set_ColWidth(4, 70)
                .set_ColJustification(4, HorizontalAlignment.Right)
                .set_ColHeaderDesc(5, "Total")
                .set_ColWidth(5, 70)
                .set_ColJustification(5, HorizontalAlignment.Right)
                .set_ColWidth(6, 0)
                .set_ColHeaderDesc(6, "#")


                ' Check boxes are on only for orders without a stock number.
                If _vehicle.StockNo = "" Then
                    .Checked = True
                Else
                    .Checked = False
                End If

                ' Users holding privilege 6166 get a "Discount (Disable)" item.
                ' FactOptReport_MenuClick acts only on the exact text "Discount" and also exits
                ' for these users.
                If _dmsUser.HasPrivilege("6166") Then
                    .CreateMenu({"Discount (Disable)"})
                Else
                    .CreateMenu({"Discount"})
                End If

            End With
            lngCount = _dms.get_Dcount("FactoryOptions", 1)
            _NoFactOptRowSelectedEvent = True '- this variable is used to avoid looping
            For intCount = 1 To lngCount
                _dms.PleaseWait("Loading Data")
                Try
                    intRows = New PrideRel.DynamicArray

                    _dms.get_data("FactoryOptions", 2, intCount)

                    ' Row positions 2 to 6 line up with table columns 2 to 6: description, price,
                    ' VAT, total and option number.
                    intRows.Replace(2, _dms.get_data("FactoryOptions", 2, intCount))
                    lngLocate2 = 1
                    lngLocate = 0

                    aryData = _dms.get_record("FactoryOptions").StringVal.Split(clsDmsData.AM) ' code added to catch when record no longer in file

                    ' An option already on the order shows the order's sale price from SalesOrder
                    ' field 6 at that position, rather than the list price.
                    lngLocate = _dms.locate("SalesOrder", _dms.get_data("FactoryOptions", 1, intCount), 5)
                    If lngLocate > 0 Then
                        intRows.Replace(3, _dms.get_datamr2("SalesOrder", 6, lngLocate))
                        ' VAT is zero when the option's field 7 is 1 or its order flag (field 14
                        ' at position plus one) is "1"; the total then equals the price.
                        If _dms.get_datanumeric("FactoryOptions", 7, intCount) = 1 Or _dms.get_data("SalesOrder", 14, lngLocate + 1) = "1" Then
                            intRows.Replace(4, "0.00")
                            intRows.Replace(5, _dms.get_datamr2("SalesOrder", 6, lngLocate))
                        Else
                            ' VAT is price times VatRate(1) divided by 100, rounded with
                            ' Math.Round (exact halves go to the even number), then divided by
                            ' 100. If price times rate over 100 is 12345.6, the VAT is 12346/100 =
                            ' 123.46.
                            intRows.Replace(4, Format((Math.Round(_dms.get_datamr2("SalesOrder", 6, lngLocate) * CDbl(Me.VatRate(1)) / 100) / 100), "0.00"))
                            intRows.Replace(5, Format((Math.Round(_dms.get_datamr2("SalesOrder", 6, lngLocate) * CDbl(Me.VatRate(1)) / 100) / 100) + CDec(_dms.get_datamr2("SalesOrder", 6, lngLocate)), "0.00"))
                        End If
                        intRows.Replace(6, _dms.get_data("FactoryOptions", 1, intCount))
                    Else
                        intRows.Replace(3, _dms.get_datamr2("FactoryOptions", 3, intCount))
                        ' For options not on the order, vehicles that are not new and options with
                        ' field 6 equal to 1 show zero VAT and a zero total, while still showing
                        ' the list price.
                        If _vehicle.VehicleType <> Vehicle.NewUsed.NewVehicle Or _dms.get_datanumeric("FactoryOptions", 6, intCount) = 1 Then
                            intRows.Replace(4, "0.00")
                            intRows.Replace(5, "0.00")
                            dblVat = 0
                        Else
                            ' This branch truncates with Int instead of rounding. The same 12345.6
                            ' gives 12345/100 = 123.45, so an option's shown VAT can change by
                            ' 0.01 once it is on the order.
                            intRows.Replace(4, Format(Int(_dms.get_datamr2("FactoryOptions", 3, intCount) * CDbl(Me.VatRate(1)) / 100) / 100, "0.00"))
                            intRows.Replace(5, Format(CDec(intRows.Extract(3)) + CDec(intRows.Extract(4)), "0.00"))
                        End If
                        intRows.Replace(6, _dms.get_data("FactoryOptions", 1, intCount))
                    End If

                    ' lngLocate2 starts at 1, so every option is listed for an order without a
                    ' stock number. With a stock number, only options found in the vehicle's field
                    ' 2 are added.
                    If _vehicle.StockNo <> "" Then
                        lngLocate2 = _vehicle.DmsObject.locate("Vehicle", _dms.get_data("FactoryOptions", 1, intCount), 2)
                    End If
                    If lngLocate2 <> 0 Then
                        FactOptTable.AddRow(intRows)


                        ' Rows for options already on the order start checked. The flag is set
                        ' again first so the check does not turn into an order edit.
                        If lngLocate > 0 Then
                            _NoFactOptRowSelectedEvent = True
                            FactOptTable.set_RowChecked(intCount, True)
                        End If
                    End If
                Catch
                End Try
                ' The wait indicator is opened and closed once per option.
                _dms.PleaseWaitClear()
            Next
            _NoFactOptRowSelectedEvent = False
            FactOptTable.ResumeLayout()
        Catch ex As Exception
            WriteDiagnostics("SalesOrder_FactoryOptionTable - Error: " & ex.Message)

        End Try
    End Sub

    Friend Sub refreshFactoryOptionTable(ByRef FactoryOptionTable As DorleVo.DmsTable)


    End Sub


#End Region

#Region "Factory Option Report"

    ''' <summary>
    ''' Builds the report view of the same option list as a bound DataTable. Every option gets a row
    ''' whether or not the vehicle is stocked, in FactoryOptions order. Its columns by index are 0
    ''' description, 1 price, 2 VAT, 3 total, 4 option number (hidden) and 5 selected; the total and
    ''' description properties read cells by these indexes.
    ''' </summary>
    Friend Sub FactoryOptionReport(ByRef FactoryOptionReport As DorleVo.DmsReport)

        Dim tblFact As New DataTable("Factory Options")
        tblFact.Columns.Add("Description", GetType(String))
        tblFact.Columns.Add("Price", GetType(String))
        tblFact.Columns.Add("VAT", GetType(String))
        tblFact.Columns.Add("Total", GetType(String))
        tblFact.Columns.Add("Fact Opt No.", GetType(Integer))
        tblFact.Columns.Add("Selected", GetType(Boolean))

        FactOptReport = FactoryOptionReport
        FactOptReport.SuspendLayout()

        FactOptReport.AllowUpdate = False

        Dim intCount As Int32, lngLocate As Int32
        Dim intRows As PrideRel.DynamicArray
        Dim lngCount As Int64, lngLocate2 As Int64
        Dim dblVat As Double

        Dim aryData() As String
        lngCount = _dms.get_Dcount("FactoryOptions", 1)
        For intCount = 1 To lngCount
            _dms.PleaseWait("Loading Data")
            Try
                intRows = New PrideRel.DynamicArray

                _dms.get_data("FactoryOptions", 2, intCount)

                intRows.Replace(2, _dms.get_data("FactoryOptions", 2, intCount))
                lngLocate2 = 0
                lngLocate = 0

                aryData = _dms.get_record("FactoryOptions").StringVal.Split(clsDmsData.AM) ' code added to catch when record no longer in file

                ' Uses the same pricing rules as FactoryOptionTable: rounded VAT for options on
                ' the order and truncated VAT for the rest.
                lngLocate2 = _dms.locate("SalesOrder", _dms.get_data("FactoryOptions", 1, intCount), 5)
                If lngLocate2 > 0 Then
                    intRows.Replace(3, _dms.get_datamr2("SalesOrder", 6, lngLocate2))
                    If _dms.get_datanumeric("FactoryOptions", 7, intCount) = 1 Or _dms.get_data("SalesOrder", 14, lngLocate2 + 1) = "1" Then
                        intRows.Replace(4, "0.00")
                        intRows.Replace(5, _dms.get_datamr2("SalesOrder", 6, lngLocate2))
                    Else
                        intRows.Replace(4, Format((Math.Round(_dms.get_datamr2("SalesOrder", 6, lngLocate2) * CDbl(Me.VatRate(1)) / 100) / 100), "0.00"))
                        intRows.Replace(5, Format((Math.Round(_dms.get_datamr2("SalesOrder", 6, lngLocate2) * CDbl(Me.VatRate(1)) / 100) / 100) + CDec(_dms.get_datamr2("SalesOrder", 6, lngLocate2)), "0.00"))
                    End If
                    intRows.Replace(6, _dms.get_data("FactoryOptions", 1, intCount))
                Else
                    intRows.Replace(3, _dms.get_datamr2("FactoryOptions", 3, intCount))
                    If _vehicle.VehicleType <> Vehicle.NewUsed.NewVehicle Or _dms.get_datanumeric("FactoryOptions", 6, intCount) = 1 Then
                        intRows.Replace(4, "0.00")
                        intRows.Replace(5, "0.00")
                        dblVat = 0
                    Else
                        intRows.Replace(4, Format(Int(_dms.get_datamr2("FactoryOptions", 3, intCount) * CDbl(Me.VatRate(1)) / 100) / 100, "0.00"))
                        intRows.Replace(5, Format(CDec(intRows.Extract(3)) + CDec(intRows.Extract(4)), "0.00"))
                    End If
                    intRows.Replace(6, _dms.get_data("FactoryOptions", 1, intCount))
                End If


                ' The Selected column is True exactly when the option number is found in
                ' SalesOrder field 5.
                If lngLocate2 > 0 Then

                    tblFact.Rows.Add(intRows.Extract(2), intRows.Extract(3), intRows.Extract(4), intRows.Extract(5), intRows.Extract(6), True)
                Else

                    tblFact.Rows.Add(intRows.Extract(2), intRows.Extract(3), intRows.Extract(4), intRows.Extract(5), intRows.Extract(6), False)
                End If

            Catch
            End Try
            _dms.PleaseWaitClear()
        Next
        Dim tblData As New System.Data.DataView(tblFact)
        FactOptReport.DataSource = tblData
        ' Cleared after binding so toggles the user makes afterwards reach
        ' FactOptReport_RowSelected2.
        _NoFactOptRowSelectedEvent = False
        FactOptReport.Columns("Fact Opt No.", -1).Visible = False

        FactOptReport.ResumeLayout()

    End Sub


    ''' <summary>
    ''' An unselected row adds its option to the order; a selected row removes it. Both are refused
    ''' when the order is not updateable, the vehicle has a stock number, or loading is in progress.
    ''' </summary>
    Private Sub FactOptReport_RowSelected2(rowNo As Integer) Handles FactOptReport.RowSelected2
        Try
            If FactOptReport.Columns(5, rowNo).CellText = False Then
                If Not _isUpdateable Or _vehicle.StockNo <> "" Then Exit Sub
                If _NoFactOptRowSelectedEvent = True Then Exit Sub
                ' Already on the order, so there is nothing to add.
                If _dms.locate("SalesOrder", FactOptReport.Columns(4, rowNo).CellText, 5) <> 0 Then Exit Sub



                Dim intNewRecord As Int32, lngLocate As Int32
                ' The option is appended after the last value of field 5, with its flag in field
                ' 14 at one position higher, following the layout PopulateVehicleData uses.
                intNewRecord = _dms.get_Dcount("SalesOrder", 5) + 1

                lngLocate = _dms.locate("FactoryOptions", FactOptReport.Columns(4, rowNo).CellText, 1)

                _dms.set_data("SalesOrder", 5, intNewRecord, 0, FactOptReport.Columns(4, rowNo).CellText)
                _dms.set_data("SalesOrder", 6, intNewRecord, 0, _dms.get_data("FactoryOptions", 3, lngLocate))
                _dms.set_data("SalesOrder", 14, intNewRecord + 1, 0, _dms.get_data("FactoryOptions", 7, lngLocate))
                _dms.set_data("SalesOrder", 31, intNewRecord, 0, _dms.get_data("FactoryOptions", 5, lngLocate))
                _dms.set_data("SalesOrder", 36, intNewRecord, 0, _dms.get_data("FactoryOptions", 3, lngLocate))
                ' Field 43 gets "0" for a VAT-free order or a zero-VAT option (field 7 equal to
                ' "1"); otherwise it is left empty.
                If VatFree = True Or _dms.get_data("FactoryOptions", 7, lngLocate) = "1" Then
                    _dms.set_data("SalesOrder", 43, intNewRecord, 0, "0")
                Else
                    _dms.set_data("SalesOrder", 43, intNewRecord, 0, "")
                End If
                ' Copies the edited order to the vehicle's record, then rebuilds the report so the
                ' Selected column reflects the change. RefreshFigures lets listeners recompute
                ' their totals.
                _vehicle.DmsObject.set_record("SalesOrder", _dms.get_record("SalesOrder"))
                FactoryOptionReport(FactOptReport)

                RaiseEvent RefreshFigures()
            Else

                If Not _isUpdateable Or _vehicle.StockNo <> "" Then Exit Sub
                If _NoFactOptRowSelectedEvent = True Then Exit Sub

                Dim lngLocate As Int32
                lngLocate = _dms.locate("SalesOrder", FactOptReport.Columns(4, rowNo).CellText, 5)
                If lngLocate > 0 Then
                    ' Deleting the same position from each parallel field (field 14 at one more)
                    ' keeps the remaining options' values aligned across fields.
                    _dms.Delete("SalesOrder", 5, lngLocate)
                    _dms.Delete("SalesOrder", 6, lngLocate)
                    _dms.Delete("SalesOrder", 14, lngLocate + 1)
                    _dms.Delete("SalesOrder", 31, lngLocate)
                    _dms.Delete("SalesOrder", 36, lngLocate)
                    _dms.Delete("SalesOrder", 43, lngLocate)

                End If
                _vehicle.DmsObject.set_record("SalesOrder", _dms.get_record("SalesOrder"))
                FactoryOptionReport(FactOptReport)

                RaiseEvent RefreshFigures()
            End If


        Catch ex As Exception
            WriteDiagnostics("SalesOrder_FactOptTable_RowSelected - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub FactOptReport_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FactOptReport.MouseUp

    End Sub

#Region "Total Properties"

#Region "Total Pre Vat Report Sale"

    ''' <summary>
    ''' Sums the price column over rows whose Selected cell is true. The row count comes from
    ''' FactoryOptions, matching the one row per option that FactoryOptionReport builds.
    ''' </summary>
    Public ReadOnly Property FactOptTotalReportPreVatSale As String
        Get
            Dim dbltotal As Double
            For intLoop As Int32 = 0 To _dms.get_Dcount("FactoryOptions", 1) - 1
                If FactOptReport.Columns(5, intLoop).CellText Then
                    dbltotal = dbltotal + FactOptReport.Columns(1, intLoop).CellText
                End If
            Next

            Return Format(dbltotal, "0.00")
        End Get
    End Property

#End Region

#Region "Total Vat Report Sale"

    ''' <summary>
    ''' Same walk as the pre-VAT total, summing the VAT column instead.
    ''' </summary>
    Public ReadOnly Property FactOptTotalReportVat As String
        Get
            Dim dbltotal As Double
            For intLoop As Int32 = 0 To _dms.get_Dcount("FactoryOptions", 1) - 1
                If FactOptReport.Columns(5, intLoop).CellText Then
                    dbltotal = dbltotal + FactOptReport.Columns(2, intLoop).CellText
                End If
            Next

            Return Format(dbltotal, "0.00")
        End Get
    End Property

#End Region

#Region "Total Report Sale"

    Public ReadOnly Property FactOptTotalReportSale
        Get
            ' Adds the two formatted string totals after converting each back to Decimal.
            Return Format(CDec(FactOptTotalReportPreVatSale) + CDec(FactOptTotalReportVat), "")
        End Get
    End Property

    ''' <summary>
    ''' FactoryOptionNo is a position in SalesOrder field 5. The option number stored there is
    ''' matched against the report's hidden option-number column, and the matching row's price plus
    ''' VAT is returned in "N" format; no match or an error gives "0.00".
    ''' </summary>
    Public ReadOnly Property FactOptTotalReportSale(ByVal FactoryOptionNo As Integer)
        Get
            Dim lngFactRecord As Int32
            lngFactRecord = _dms.get_data("SalesOrder", 5, FactoryOptionNo)
            Try
                For intLoop As Int32 = 0 To _dms.get_Dcount("FactoryOptions", 1) - 1
                    If FactOptReport.Columns(4, intLoop).CellText = lngFactRecord Then
                        Return Format(CDec(FactOptReport.Columns(1, intLoop).CellText) + CDec(FactOptReport.Columns(2, intLoop).CellText), "N")
                    End If
                Next
            Catch
                Return "0.00"
            End Try
            Return "0.00"
        End Get
    End Property

#End Region

#End Region


#Region "Report - Description"

    ''' <summary>
    ''' Same lookup as the per-option total, returning the description column instead; an error
    ''' gives "".
    ''' </summary>
    Public ReadOnly Property FactOptReportDescription(ByVal FactoryOptionNo As Integer)
        Get
            Dim lngFactRecord As Int32
            lngFactRecord = _dms.get_data("SalesOrder", 5, FactoryOptionNo)

            Try
                For intLoop As Int32 = 0 To _dms.get_Dcount("FactoryOptions", 1) - 1
                    If FactOptReport.Columns(4, intLoop).CellText = CStr(lngFactRecord) Then
                        Return FactOptReport.Columns(0, intLoop).CellText
                    End If
                Next
            Catch
                Return ""
            End Try

        End Get
    End Property

#End Region


#End Region


#Region "Menu Clicked"

    ''' <summary>
    ''' Handles only the "Discount" menu item, and any exception is swallowed without logging.
    ''' </summary>
    Public Sub FactOptReport_MenuClick(ByVal MenuClickType As String)

        Try
            Dim intRowSelected As Int32 = FactOptReport.SelectedRowIndex

            Select Case MenuClickType
                Case "Discount"
                    ' Users holding privilege 6166 see "Discount (Disable)" and are stopped here
                    ' as well.
                    If _dmsUser.HasPrivilege("6166") Then Exit Sub

                    Dim lngRecord As Int32, lngFactOptRecord As Int32
                    Dim frmDiscount As frmDiscount

                    lngRecord = 0
                    lngRecord = _dms.locate("SalesOrder", FactOptReport.Columns(4, intRowSelected).CellText, 5)
                    lngFactOptRecord = _dms.locate("FactoryOptions", FactOptReport.Columns(4, intRowSelected).CellText, 1)
                    ' Only options on the order can be discounted, because the discount rewrites
                    ' the order's fields 6 and 36 at that position.
                    If lngRecord = 0 Then
                        clsDmsData.DmsMsgbox("Cannot discount non-selected parts.", MsgBoxStyle.Information, "Cannot Discount!")
                        Exit Sub
                    End If
                    ' VAT on the sale price in field 6 uses the rate for Model field 20, divided
                    ' by 10000. Holding it in an Integer rounds it to a whole number before it is
                    ' divided by 100 for the dialog.
                    Dim sng_VatAmount As Integer = 0
                    If Me.VatRate(_dms.get_data("Model", 20)) > 0 Then
                        sng_VatAmount = (_dms.get_datanumeric("SalesOrder", 6, lngRecord) * CDbl(Me.VatRate(_dms.get_data("Model", 20))) / 10000)
                    End If
                    ' The dialog receives the description, retail price (field 36), sale price
                    ' (field 6), VAT rate, VAT amount and gross total.
                    frmDiscount = New frmDiscount(_dms.get_data("FactoryOptions", 2, lngFactOptRecord), _dms.get_datamr2("SalesOrder", 36, lngRecord), _dms.get_datamr2("SalesOrder", 6, lngRecord), Me.VatRate(_dms.get_data("Model", 20)), sng_VatAmount / 100, (_dms.get_datanumeric("SalesOrder", 6, lngRecord) + sng_VatAmount) / 100, False)
                    frmDiscount.AllowRetailChange = True
                    frmDiscount.ShowDialog()
                    ' The dialog's Retail and SalePrice replace fields 36 and 6; the report is
                    ' then rebuilt and figures refreshed so totals pick up the new price.
                    _dms.set_datamr2("SalesOrder", 36, lngRecord, 0, frmDiscount.Retail)
                    _dms.set_datamr2("SalesOrder", 6, lngRecord, 0, frmDiscount.SalePrice)
                    frmDiscount.Dispose()
                    frmDiscount = Nothing
                    FactoryOptionReport(FactOptReport)
                    RaiseEvent RefreshFigures()
            End Select

        Catch ex As Exception

        End Try

    End Sub

#End Region


#End Region

#End Region

#End Region

End Class
