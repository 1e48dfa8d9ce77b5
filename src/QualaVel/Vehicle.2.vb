' Wraps one vehicle stock record held in a clsDmsData object and exposes its fields as properties,
' status text and cost totals for the dealer screens. Setting StockNo loads the Vehicle,
' VehicleCosts, SalesOrder and related records by name into _dms, and the data properties read
' those named records, so StockNo (or ModelCode for a price-list vehicle) has to be set first.
' Setters that change stored data call LockRecord, which re-reads Vehicle and VehicleCosts with
' write locks, and Update writes both back and clears the lock flag. The add and choose methods
' open forms, take new stock numbers, create records and call host programs through CallProg with
' a scratch tmp record.
Imports DmsObjects
Imports Plugins.Master.CAP_HPI.Vehicle_Valuation.Models
Imports DmsObjects.Functions
Imports DorleVo.clsDmsData
Imports DevExpress.XtraEditors

Imports Plugins.Master.Common
Imports Plugins.Master
Imports Plugins.Master.CAP_HPI
Imports Navigator.Core.Common.Logging

''' <summary>
''' All record state lives in _dms, which DmsObject hands out as well, so forms given this instance
''' or its DmsObject read and change the same loaded records.
''' </summary>
Public Class Vehicle
    Implements IDisposable

    ''' <summary>
    ''' The key for every record read. AddVehicle and AddUsedVehicle assign this field directly
    ''' instead of going through the StockNo setter, so the records they just created stay loaded
    ''' rather than being read again.
    ''' </summary>
    Private _stockNo As String
    Private _dms As clsDmsData
    ''' <summary>
    ''' Set by LockRecord after its first write-locked read and cleared only by Update, so later
    ''' LockRecord calls skip the re-read until Update runs.
    ''' </summary>
    Private _locked As Boolean = False
    ''' <summary>
    ''' Cache for the used-vehicle default PDI cost read by ExpectedPDICost; the StockNo setter
    ''' empties it so each stock number reads its own default.
    ''' </summary>
    Private _defaultPdiCost As String

    Private ReadOnly _logger As ApplicationLogger

    ''' <summary>
    ''' Each instance creates its own clsDmsData, so two Vehicle objects never share loaded records
    ''' through this constructor.
    ''' </summary>
    Public Sub New()
        _dms = New clsDmsData
        _logger = New ApplicationLogger(ApplicationLogging.CreateLogger(Of Vehicle)())

        _logger.LogEntry("Logging initialized..", ApplicationLogLevel.Debug)
    End Sub

    ''' <summary>
    ''' Only this flag is tracked by the dispose pattern below; once set, further Dispose calls
    ''' return at once.
    ''' </summary>
    Private _disposed As Boolean = False

    'https://learn.microsoft.com/en-us/dotnet/standard/garbage-collection/implementing-dispose

    Public Enum NewUsed As Integer
        ''' <summary>
        ''' Numbering starts at 1. VehicleType returns NewVehicle, Commercial, Qualifying or Used;
        ''' no path in it yields ForcedNew.
        ''' </summary>
        NewVehicle = 1
        Commercial = 2
        Used = 3
        Qualifying = 4
        ForcedNew = 5
    End Enum

    Public Enum lstType As Integer
        ''' <summary>
        ''' These members take the default values 0, 1 and 2; ChooseVehicle passes the chosen one to
        ''' StockList.ListType through the User property.
        ''' </summary>
        Sales_Manager
        Sales_Man
        Vehicle_Admnistrator
    End Enum

    ''' <summary>
    ''' Standard IDisposable entry point: runs the guarded Dispose(True) and stops the finalizer
    ''' from running it again.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ' Protected implementation of Dispose pattern.
    Protected Overridable Sub Dispose(disposing As Boolean)
        If _disposed Then
            Return
        End If


        _disposed = True
    End Sub

    Public Property StockNo() As String
        Get
            Return Me._stockNo
        End Get
        Set(value As String)
            ' The new key is stored and the PDI cache emptied before any read, so even a stock
            ' number that is not found replaces the old key.
            Me._stockNo = value
            _defaultPdiCost = String.Empty
            _dms.createrecord("Vehicle", "VEHICLES.DATA", Me._stockNo, clsDmsData.ReadAction.ReadLock)
            ' The live VEHICLES.DATA file is tried first; an absent or empty record sends the
            ' lookup to the CLEARED file instead.
            If Not _dms.RecordExists("Vehicle") OrElse _dms.record("Vehicle").StringVal = String.Empty Then
                _dms.createrecord("Vehicle", "VEHICLES.DATA,CLEARED", Me._stockNo, clsDmsData.ReadAction.ReadLock)
                ' When neither file holds the stock number the setter leaves here, so Deposit,
                ' Colour, Model and SalesOrder keep whatever the previous stock number loaded.
                If _dms.record("Vehicle").StringVal = String.Empty Then

                    Exit Property

                End If
                ' Cleared records get field 9 set to "0" in memory when blank, because SalePrice,
                ' Status and TotalExpected logic compare field 9 with "0" exactly.
                If _dms.data("Vehicle", 9) = String.Empty Then _dms.data("Vehicle", 9) = "0"
                ' Cleared vehicles take costs from the CLEARED prices file. No Model record is
                ' read on this path, so Model-based properties see whatever Model record was
                ' loaded earlier, if any.
                _dms.createrecord(RecordName:="VehicleCosts", FileName:="VEHICLES.PRICES,CLEARED", ID:=Me._stockNo, _
                              modeCode:=clsDmsData.ReadAction.ReadLock)

                ' Field 38 is the key of the linked quote. For a cleared vehicle the cleared
                ' quotes file is tried first and the live file only when that read is empty.
                If _dms.data("Vehicle", 38) <> String.Empty Then
                    _dms.createrecord("SalesOrder", "VEHICLES.QUOTES,CLEARED", _dms.data("Vehicle", 38), clsDmsData.ReadAction.ReadLock)
                    If _dms.record("SalesOrder").StringVal = String.Empty Then _
                    _dms.createrecord("SalesOrder", "VEHICLES.QUOTES", _dms.data("Vehicle", 38), clsDmsData.ReadAction.ReadLock)
                Else
                    ' With no linked quote a new empty SalesOrder record is created, so later
                    ' SalesOrder reads find a fresh record rather than the previous vehicle's
                    ' quote.
                    _dms.createrecord("SalesOrder", "VEHICLES.QUOTES", String.Empty, clsDmsData.ReadAction.CreateRecord)
                End If
            Else
                _dms.createrecord(RecordName:="VehicleCosts", FileName:="VEHICLES.PRICES", ID:=Me._stockNo, _
                              modeCode:=clsDmsData.ReadAction.ReadLock)
                ' The Model record is keyed by field 1 of the vehicle, the same value ModelCode
                ' returns.
                _dms.createrecord("Model", "VEHICLE.MODELS", _dms.data("Vehicle", 1), clsDmsData.ReadAction.ReadLock)
                If _dms.data("Vehicle", 38) <> String.Empty Then
                    _dms.createrecord("SalesOrder", "VEHICLES.QUOTES", _dms.data("Vehicle", 38), clsDmsData.ReadAction.ReadLock)
                Else
                    _dms.createrecord("SalesOrder", "VEHICLES.QUOTES", String.Empty, clsDmsData.ReadAction.CreateRecord)
                End If

            End If
            ' Deposit is the sum of all values in VehicleCosts field 13, taken once here; later
            ' changes to that field do not refresh it.
            Me.Deposit = _dms.sumdata("VehicleCosts", 13).ToString
            ' Without this reset ReadStockColour would leave at its non-empty guard and keep the
            ' old vehicle's colour. ReadStockColour also reloads VehicleDetails, which ChassisNo
            ' then reuses.
            Me.Colour = String.Empty
            ReadStockColour()
        End Set
    End Property

    Private _Deposit As String
    Public Property Deposit As String
        Get
            Return _Deposit
        End Get
        Set(value As String)
            _Deposit = value
        End Set
    End Property

    ''' <summary>
    ''' Re-reads Vehicle and VehicleCosts with write locks from the live files, even when StockNo
    ''' loaded a CLEARED record. Only the first call after Update does the reads.
    ''' </summary>
    Public Sub LockRecord()
        If _locked = True Then Exit Sub
        _dms.createrecord("Vehicle", "VEHICLES.DATA", _stockNo, clsDmsData.ReadAction.WriteLock)
        _dms.createrecord("VehicleCosts", "VEHICLES.PRICES", _stockNo, clsDmsData.ReadAction.WriteLock)
        _locked = True
    End Sub

    Public ReadOnly Property ModelDescription As String
        Get
            ' Joins Model fields 1 to 8 with single spaces and no trimming, so empty fields leave
            ' runs of spaces in the result.
            Return _dms.data("Model", 1) & " " & _dms.data("Model", 2) & " " & _dms.data("Model", 3) & " " & _dms.data("Model", 4) & " " & _dms.data("Model", 5) &
            " " & _dms.data("Model", 6) & " " & _dms.data("Model", 7) & " " & _dms.data("Model", 8)
        End Get
    End Property

    Public ReadOnly Property CapData As String
        Get
            ' Returns the whole of field 146, which ExecuteCapValuationAsync fills as values 1 to
            ' 6: the id, four valuations and the lookup date.
            Return _dms.data("Vehicle", 146)

        End Get
    End Property


    Public ReadOnly Property RegDate As String
        Get
            ' Only value 1 of field 40 is returned.
            Return _dms.data("Vehicle", 40, 1)

        End Get
    End Property

    Public ReadOnly Property Mileage As String
        Get
            ' The VL.-prefixed CUSTOMERS.VEHICLES record is read on every call, so the result
            ' reflects that file rather than the VehicleDetails record held in memory.
            _dms.createrecord("VLVehicle", "CUSTOMERS.VEHICLES", ("VL." & _stockNo), clsDmsData.ReadAction.ReadLock)
            Dim MileageOffset As Integer
            ' Dcount gives the number of values, which is used as the index of the last one: with
            ' three readings, value 3 of field 23 is returned.
            MileageOffset = _dms.Dcount("VLVehicle", 23)
            Return _dms.data("VLVehicle", 23, MileageOffset)
        End Get
    End Property

    Public ReadOnly Property MakeDescription As String
        Get
            ' Passes Model field 1 through oconv with the MCT code; MakeDescription and
            ' shortModelDescription differ only in the field used.
            Return _dms.oconv(_dms.data("Model", 1), "MCT")
        End Get
    End Property

    Public ReadOnly Property shortModelDescription As String
        Get
            Return _dms.oconv(_dms.data("Model", 2), "MCT")
        End Get
    End Property

    Public ReadOnly Property modelSpecificationDescription As String
        Get
            ' Fields 3 to 8 are joined with spaces first and the whole string goes through MCT in
            ' one oconv call.
            Return _dms.oconv(_dms.data("Model", 3) & " " & _dms.data("Model", 4) & " " & _dms.data("Model", 5) &
            " " & _dms.data("Model", 6) & " " & _dms.data("Model", 7) & " " & _dms.data("Model", 8), "MCT")

        End Get
    End Property

    Public WriteOnly Property VatDetails As String
        Set(value As String)
            ' Writes field 32 in memory without calling LockRecord; it reaches the file only when
            ' Update writes Vehicle.
            _dms.data("Vehicle", 32) = value
        End Set
    End Property

    Public ReadOnly Property Status As String
        Get

            Dim StatusString As String

            ' Builds the text in stages: a base word from field 5, then for-sale, prep and PDI
            ' flags, a SOLD prefix, a (Q) suffix and a day count. An unlisted code gives an empty
            ' base, so the text starts with a comma, for example ", PREP-, PDI-".
            Select Case _dms.data("Vehicle", 5)
                Case String.Empty
                    StatusString = "ON ORDER"
                Case "1"
                    StatusString = "ON ORDER"
                Case "2"
                    StatusString = "IN"
                Case "3"
                    StatusString = "PX PENDING"
                Case "5"
                    StatusString = "DEMO"
                Case "6"
                    StatusString = "CAR HIRE"
                Case "7"
                    StatusString = "LOAN"
                Case "8"
                    StatusString = "COMPANY"
                Case "23"
                    StatusString = "C/HIRE"
                Case "25"
                    StatusString = "RESERVED -DT"
                    ' For code 25, a value in 61.3 replaces the reserved text with "Auc " and that
                    ' date.
                    If _dms.data("Vehicle", 61, 3) <> String.Empty Then

                        StatusString = "Auc " & _dms.dataDate("Vehicle", 61, 3)

                    End If
                Case "26"
                    StatusString = "TRANSFERED"
                Case "27"
                    StatusString = "CANCELLED "
                Case "18"
                    StatusString = "CLOSED-NOT PAID"
                Case "19"
                    StatusString = "CLOSED-PAID"
                Case Else
                    StatusString = String.Empty
            End Select
            ' Value 2 of field 4 equal to "2" adds the not-for-sale flag after the base word.
            If _dms.data("Vehicle", 4, 2) = "2" Then StatusString = StatusString & ", NOT FOR SALE"

            ' Prep codes "2" and "3" both give IN PREP, "1" gives PREP+ and anything else, blank
            ' included, gives PREP-.
            Select Case _dms.data("Vehicle", 4, 1) ' factory prep status

                Case "2" : StatusString = StatusString & ", IN PREP"
                Case "3" : StatusString = StatusString & ", IN PREP"
                Case "1" : StatusString = StatusString & ", PREP+"
                Case Else : StatusString = StatusString & ", PREP-"
            End Select

            ' PDI+ is shown whenever field 23 holds anything, the same test IsPdiComplete uses.
            If _dms.data("Vehicle", 23) = String.Empty Then
                StatusString = StatusString & ", PDI-"
            Else
                StatusString = StatusString & ", PDI+"

            End If
            ' The SOLD prefix is added last so it leads the text: field 5 "2", 4.2 "2", 4.1 "1",
            ' field 23 set and 4.4 "1" give "SOLD, IN, NOT FOR SALE, PREP+, PDI+".
            If _dms.data("Vehicle", 4, 4) = "1" Then StatusString = "SOLD, " & StatusString
            ' The (Q) suffix uses field 8 "1" with field 9 exactly "0"; a blank field 9 does not
            ' add it, although VehicleType counts blank as Qualifying.
            If _dms.data("Vehicle", 8) = "1" And _dms.data("Vehicle", 9) = "0" Then StatusString = StatusString & " (Q)"

            If _dms.data("Vehicle", 71, 1) <> String.Empty And _dms.data("Vehicle", 72, 1) = String.Empty Then
                ' Subtraction binds tighter than the & operator, so the numeric difference between
                ' [Date]() and value 1 of field 71 is computed first and then joined into the
                ' text; it is shown only while 72.1 is empty.
                StatusString = StatusString & ",SP " & [Date]() - _dms.datanumeric("Vehicle", 71, 1) & " DAYS"
            End If

            Return StatusString


        End Get


    End Property


    Public ReadOnly Property VehicleType As NewUsed
        Get

            ' Field 8 "1" marks the non-new branch; within it field 10 "1" wins over the field 9
            ' test, so a commercial record is never reported as Qualifying.
            If _dms.data("Vehicle", 8) = "1" Then

                If _dms.data("Vehicle", 10) = "1" Then
                    Return NewUsed.Commercial

                ElseIf _dms.data("Vehicle", 9) = "0" Or _dms.data("Vehicle", 9) = String.Empty Then
                    Return NewUsed.Qualifying
                Else
                    Return NewUsed.Used
                End If
            Else

                Return NewUsed.NewVehicle
            End If

        End Get
    End Property

    Public Property SalesmanNo As String
        Get
            Return _dms.data("Vehicle", 14)
        End Get
        Set(value As String)

            ' Writes field 14 without LockRecord; the change is saved only by a later Update.
            _dms.data("Vehicle", 14) = value


        End Set
    End Property

    Public ReadOnly Property SalesmanName As String
        Get


            If _dms.data("Vehicle", 14) <> String.Empty Then

                ' STAFF is read into the record named Salesman on every call with a non-empty
                ' field 14. ReservedSalesmanName uses the same record name for a different table.
                _dms.createrecord("Salesman", "STAFF", _dms.data("Vehicle", 14), clsDmsData.ReadAction.ReadLock)
                Return _dms.data("Salesman", 1)


            Else

                Return String.Empty

            End If
        End Get

    End Property
    Public Event RegNoChanged As EventHandler

    Public Property RegNo As String
        Get
            Return _dms.data("Vehicle", 12)
        End Get
        Set(value As String)

            ' Only a changed value locks, writes and raises RegNoChanged, so setting the same
            ' registration again fires no event.
            If value <> _dms.data("Vehicle", 12) Then
                LockRecord()
                _dms.data("Vehicle", 12) = value
                RaiseEvent RegNoChanged(Me, New System.EventArgs)
            End If

        End Set


    End Property

    Public ReadOnly Property ChassisNo As String

        Get

            ' VehicleDetails is read when absent and reloaded by each StockNo change. The Post
            ' methods below also replace it with a program reply.
            If Not _dms.RecordExists("VehicleDetails") Then
                _dms.createrecord("VehicleDetails", "CUSTOMERS.VEHICLES", ("VL." & _stockNo), clsDmsData.ReadAction.ReadLock)
            End If
            Return _dms.data("VehicleDetails", 7, 1)
        End Get

    End Property

    Public ReadOnly Property SalesCategory As String
        Get
            ' Value 3 of field 16 is the position in the S1 profile table: 16.3 of "4" returns
            ' value 4 of field 1 there; blank returns empty without reading the table.
            If _dms.data("Vehicle", 16, 3) <> String.Empty Then
                _dms.createrecord("SalesCategory", "PROFILE.TABLES", "S1", clsDmsData.ReadAction.ReadLock)
                Return _dms.data("SalesCategory", 1, _dms.datanumeric("Vehicle", 16, 3))

            Else
                Return String.Empty
            End If
        End Get

    End Property

    Public ReadOnly Property CustomerName As String
        Get
            Dim name As String = String.Empty

            ' Field 38 empty means no linked quote, and the name is returned empty without reading
            ' either customer record.
            If _dms.data("Vehicle", 38) = String.Empty Then
                Return name
            End If

            ' Customer and business records are read on every call, keyed by 16.1.
            _dms.createrecord("Customer", "CUSTOMERS", _dms.data("Vehicle", 16, 1), clsDmsData.ReadAction.ReadLock)
            _dms.createrecord("CustomerBusiness", "CUSTOMERS.BUSINESS", _dms.data("Vehicle", 16, 1), clsDmsData.ReadAction.ReadLock)


            ' Field 16.3 of "1" or an empty business name picks the personal-name path, otherwise
            ' the business name path. In both, a typed name in 16.2 is used in place of the
            ' looked-up one.
            If _dms.data("Vehicle", 16, 3) = "1" Or _dms.data("CustomerBusiness", 1) = String.Empty Then

                If _dms.data("Vehicle", 16, 2) = String.Empty And _dms.data("Vehicle", 16, 1) <> String.Empty Then
                    ' The three values of Customer field 1 are joined with spaces, so this path
                    ' never yields an empty string even when the customer record is empty.
                    name = _dms.data("Customer", 1, 1) & " " & _dms.data("Customer", 1, 2) & " " & _dms.data("Customer", 1, 3)

                Else
                    name = _dms.data("Vehicle", 16, 2)
                End If
            ElseIf _dms.data("Vehicle", 16, 2) = String.Empty And _dms.data("Vehicle", 16, 1) <> String.Empty Then

                name = _dms.data("CustomerBusiness", 1)
            Else
                name = _dms.data("Vehicle", 16, 2)

            End If

            ' The fallback is reached when 16.2 is empty and so is 16.1, or when 16.2 itself was
            ' chosen but blank; it repeats the personal-or-business choice from the records read
            ' above.
            If name = String.Empty Then

                If _dms.data("Vehicle", 16, 3) = "1" Or _dms.data("CustomerBusiness", 1) = String.Empty Then

                    name = _dms.data("Customer", 1, 1) & " " & _dms.data("Customer", 1, 2) & " " & _dms.data("Customer", 1, 3)

                Else
                    name = _dms.data("CustomerBusiness", 1)

                End If

            End If

            Return name

        End Get


    End Property


    Public ReadOnly Property DatePhysicalInStock As String
        Get
            ' Field 21, the date used by IsInPhysicalStock, is preferred; field 20, which the add
            ' methods fill from the form's date in or date due, is the fallback.
            If _dms.data("Vehicle", 21) = String.Empty Then
                Return _dms.dataDate("Vehicle", 20)
            Else
                Return _dms.dataDate("Vehicle", 21)
            End If
        End Get
    End Property

    Public ReadOnly Property DeliveryDate As String
        Get
            ' The vehicle's own delivery date in field 25 wins; otherwise field 26 of the loaded
            ' SalesOrder record is used.
            If _dms.data("Vehicle", 25) <> String.Empty Then
                Return _dms.dataDate("Vehicle", 25)
            Else
                Return _dms.dataDate("SalesOrder", 26)
            End If

        End Get
    End Property

    Public ReadOnly Property OrderDate As String
        Get
            If _dms.data("Vehicle", 27) <> String.Empty Then
                Return _dms.dataDate("Vehicle", 27)
            Else
                Return String.Empty
            End If
        End Get

    End Property

    Public Property ClosedDate As String
        Get
            ' IsClosed decides by the parity of field 54's value count; only a closed vehicle
            ' reports the last value of field 54, so three values give value 3 and two values give
            ' empty.
            If Not IsClosed Then
                Return String.Empty
            End If
            Dim vnum As Integer = _dms.Dcount("Vehicle", 54)
            Return _dms.dataDate("Vehicle", 54, vnum)

        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public ReadOnly Property InvoiceDate As String
        Get
            ' Field 29 equal to "1" suppresses the invoice date even when field 26 has values;
            ' otherwise the latest value of field 26 is returned.
            If _dms.data("Vehicle", 26) <> String.Empty And _dms.data("Vehicle", 29) <> "1" Then
                Return _dms.dataDate("Vehicle", 26, _dms.Dcount("Vehicle", 26))
            Else
                Return String.Empty
            End If
        End Get

    End Property

    Public ReadOnly Property InvoiceNo As String
        Get
            If Me.IsInvoiced Then
                ' The invoice number is taken from field 28 at the position of the last field 26
                ' value, so the two fields are read as pairs.
                Return _dms.data("Vehicle", 28, _dms.Dcount("Vehicle", 26))

            Else
                Return String.Empty
            End If
        End Get
    End Property
    Public ReadOnly Property OrderNo As String
        Get
            ' Uses the same field 38 test as IsSalesOrderRaised, so this returns field 38 or
            ' empty.
            If Me.IsSalesOrderRaised Then
                Return _dms.data("Vehicle", 38)
            Else
                Return String.Empty

            End If

        End Get
    End Property

    Public WriteOnly Property SalesOrderRecord As PrideRel.DynamicArray
        Set(value As PrideRel.DynamicArray)
            ' Replaces the SalesOrder record in memory; DeliveryDate, TotalExpectedVehicleCost and
            ' TotalExpectedCost then read the new content without any file read.
            _dms.record("SalesOrder") = value
        End Set
    End Property

    Public ReadOnly Property SalePrice As String
        Get
            ' The VAT parameter is keyed by the user's company number and falls back to the plain
            ' VAT.RATES record when that one has no field 1.
            Dim user As New User(False)
            Dim ofset As Integer
            Dim OtherChargesCcost As Long
            Dim InvZeroRated As Long
            _dms.createrecord("Vat", "PARAMETERS", "VAT.RATES." & user.CompanyNo, clsDmsData.ReadAction.ReadLock)
            If _dms.data("Vat", 1) = String.Empty Then _dms.createrecord("Vat", "PARAMETERS", "VAT.RATES", clsDmsData.ReadAction.ReadLock)

            ' Field 9 of "0" adds VAT to the base price: with field 1 at 10000 and a rate of 0.2
            ' in Vat 2.1 the running total starts at 12000. The product is converted to Long on
            ' assignment, so fractions are rounded.
            If _dms.data("Vehicle", 9) = "0" Then
                InvZeroRated = _dms.datanumeric("VehicleCosts", 1) * (1 + CDec(_dms.data("Vat", 2, 1)))
            Else
                InvZeroRated = _dms.datanumeric("VehicleCosts", 1)
            End If


            ' Each dealer option value in field 3 adds its sub-value 1, plus sub-value 2 unless
            ' field 9 is "1".
            For ofset = 1 To _dms.Dcount("VehicleCosts", 3)
                If _dms.data("Vehicle", 9) = "1" Then
                    OtherChargesCcost = 0
                Else
                    OtherChargesCcost = _dms.data("VehicleCosts", 3, ofset, 2)
                End If

                InvZeroRated = InvZeroRated + _dms.datanumeric("VehicleCosts", 3, ofset, 1) + OtherChargesCcost

            Next


            ' Field 2 is summed across all values, then added net when field 9 is "0" and field 10
            ' is "1", otherwise with VAT; field 4 gets the same rule below.
            OtherChargesCcost = _dms.sumdata("VehicleCosts", 2)
            If _dms.data("Vehicle", 9) = "0" And _dms.data("Vehicle", 10) = "1" Then
                InvZeroRated = InvZeroRated + OtherChargesCcost
            Else
                InvZeroRated = InvZeroRated + (OtherChargesCcost * (1 + CDec(_dms.data("Vat", 2, 1))))

            End If


            If _dms.data("Vehicle", 9) = "0" And _dms.data("Vehicle", 10) = "1" Then
                InvZeroRated = InvZeroRated + _dms.datanumeric("VehicleCosts", 4)
            Else
                InvZeroRated = InvZeroRated + (_dms.datanumeric("VehicleCosts", 4) * (1 + CDec(_dms.data("Vat", 2, 1))))
            End If

            ' The Long total is formatted through Oconv with the MR2 code, the same code used for
            ' the other price properties here.
            Return _dms.Oconv(InvZeroRated, "MR2")

        End Get
    End Property

    Public ReadOnly Property SalesmansSIV As String
        Get
            ' prices from vehicle file
            Dim ofset As Integer
            Dim TotalPrice As Integer
            Dim preoffset As Integer
            ' Adopted vehicles total field 35, each value of field 36 and fields 38 and 39; other
            ' vehicles total fields 7, 8 and 9 instead.
            If Me.IsAdopted Then
                '2nd price sum of alloption, internal and transport costs    costs
                TotalPrice = _dms.sumdata("VehicleCosts", 35)
                preoffset = 36 'TAKE OPTIONS COSTS

                For ofset = 1 To _dms.Dcount("VehicleCosts", preoffset)
                    TotalPrice = TotalPrice + _dms.sumdata("VehicleCosts", preoffset, ofset)
                Next

                TotalPrice = TotalPrice + _dms.sumdata("VehicleCosts", 38)
                TotalPrice = TotalPrice + _dms.sumdata("VehicleCosts", 39)


            Else

                TotalPrice = _dms.sumdata("VehicleCosts", 7)
                TotalPrice = TotalPrice + _dms.sumdata("VehicleCosts", 8)
                TotalPrice = TotalPrice + _dms.sumdata("VehicleCosts", 9)


            End If
            '3rd price    costs
            preoffset = 37
            ' Both branches then add every value of field 37 and fields 40 to 45, so those costs
            ' count whatever the adoption state.
            For ofset = 1 To _dms.Dcount("VehicleCosts", preoffset)
                TotalPrice = TotalPrice + _dms.sumdata("VehicleCosts", preoffset, ofset)
            Next

            TotalPrice = TotalPrice + _dms.sumdata("VehicleCosts", 40)
            TotalPrice = TotalPrice + _dms.sumdata("VehicleCosts", 41)
            TotalPrice = TotalPrice + _dms.sumdata("VehicleCosts", 42)
            TotalPrice = TotalPrice + _dms.sumdata("VehicleCosts", 43)
            TotalPrice = TotalPrice + _dms.sumdata("VehicleCosts", 44)
            TotalPrice = TotalPrice + _dms.sumdata("VehicleCosts", 45)

            Return _dms.Oconv(TotalPrice, "MR2")

        End Get
    End Property


    Public ReadOnly Property BranchNo As String
        Get
            Try
                ' The branch is the second dot-separated part of the stock number: "5001.2" gives
                ' "2". A stock number without a dot, or none at all, raises an exception here and
                ' "1" is returned.
                Return StockNo.Split(".")(1)
            Catch ex As Exception
                Return "1"
            End Try
        End Get
    End Property


    Public ReadOnly Property ExpectedPDICost As String
        Get
            Dim PdiCost As String
            ' New vehicles take the PDI cost from Model field 27; used vehicles with a non-zero
            ' 4.8 get 0, since that value is reported as ExpectedPrepCost instead.
            If Me.VehicleType = NewUsed.NewVehicle Then


                PdiCost = _dms.datamr2("Model", 27)

            ElseIf _dms.datanumeric("Vehicle", 4, 8) = 0 Then
                ' The default is cached until StockNo changes. An empty result is read again on
                ' the next call.
                If _defaultPdiCost = String.Empty Then
                    ' The key joins the branch from the stock number and field 10 plus one: branch
                    ' 2 and field 10 of 0 read USED.DEFAULT.PDI.2.1.
                    _dms.createrecord("DefaultPdiCost", "PARAMETERS", "USED.DEFAULT.PDI." & BranchNo & "." & (_dms.datanumeric("Vehicle", 10) + 1), clsDmsData.ReadAction.ReadLock)
                    _defaultPdiCost = _dms.datamr2("DefaultPdiCost", 1)
                End If
                PdiCost = _defaultPdiCost
            Else

                PdiCost = 0
            End If
            Return PdiCost
        End Get
    End Property

    Public ReadOnly Property ExpectedPrepCost As String
        Get
            Dim PrepCost As String
            If Me.VehicleType = NewUsed.NewVehicle Then

                PrepCost = 0

            Else

                ' Non-new vehicles report value 8 of field 4 as the prep cost when it is non-zero;
                ' new vehicles always report 0.
                If _dms.datanumeric("Vehicle", 4, 8) <> 0 Then
                    PrepCost = _dms.datamr2("Vehicle", 4, 8)
                Else
                    PrepCost = 0
                End If

            End If
            Return PrepCost
        End Get
    End Property

    Public ReadOnly Property ActualPDICosts As String
        Get
            ' Field 44 is summed, divided by 100 and formatted with "N", which gives two decimals
            ' and group separators in the current culture: 123456 becomes 1,234.56 with a UK
            ' culture.
            Return Format(_dms.sumdata("VehicleCosts", 44) / 100, "N")
        End Get
    End Property
    Public ReadOnly Property ActualPrepCosts As String
        Get
            Return Format(_dms.sumdata("VehicleCosts", 45) / 100, "N")
        End Get
    End Property

    Public ReadOnly Property ExpectedHouseCharge As String
        Get
            Dim houseChargeOffset As Integer
            Dim houseChargeSubGroup As String

            ' The house charge table is read once per instance, keyed by the logged-in user's
            ' branch rather than BranchNo, and is not reloaded when StockNo changes.
            If Not _dms.RecordExists("HouseCharge") Then
                Dim user As New User(False)
                _dms.createrecord("HouseCharge", "PARAMETERS", "VEHICLES.HOUSE.CHARGES.BR." & user.BranchNo, clsDmsData.ReadAction.ReadLock)
            End If
            If _dms.datanumeric("Vehicle", 16, 3) = 0 Then
                Return String.Empty
            End If

            ' Field 16.3 must be found among the values of field 5 in the table; a zero 16.3 or a
            ' code not in the list returns empty.
            houseChargeOffset = _dms.locate("HouseCharge", CStr(_dms.datanumeric("Vehicle", 16, 3)), 5, 0)
            If houseChargeOffset = 0 Then
                Return String.Empty
            End If

            ' Vehicles with field 8 "1" get table field 1 straight away.
            If _dms.data("Vehicle", 8) = "1" Then
                Return _dms.datamr2("HouseCharge", 1)
            End If

            ' Others start from table field 2, which is returned as stored, and are replaced by
            ' the field 4 value, formatted with datamr2, at the position where the first dot part
            ' of the model code is found in field 3.
            houseChargeSubGroup = _dms.data("HouseCharge", 2)
            Dim Stock As String = _dms.data("Vehicle", 1).Split(".")(0)
            houseChargeOffset = _dms.locate("HouseCharge", Stock, 3, 0)
            If houseChargeOffset <> 0 Then
                houseChargeSubGroup = _dms.datamr2("HouseCharge", 4, houseChargeOffset)
            End If

            Return houseChargeSubGroup
        End Get
    End Property

    Public ReadOnly Property EstimatedDeliveryCharge As String
        Get
            ' Only NewVehicle types report VehicleCosts field 9; every other type reports "0.00".
            If Me.VehicleType = NewUsed.NewVehicle Then
                Return _dms.datamr2("VehicleCosts", 9)
            Else
                Return "0.00"
            End If
        End Get

    End Property

    Public ReadOnly Property TrueSiv As String
        Get
            ' Totals field 35, every value of fields 36 and 37, then fields 38 to 45; unlike
            ' SalesmansSIV it does not depend on the adoption date.
            Dim sivTotal As Integer = _dms.sumdata("VehicleCosts", 35)
            'option fittings etc
            Dim position As Integer
            Dim ofset As Integer
            For position = 36 To 37
                For ofset = 1 To _dms.Dcount("VehicleCosts", position)
                    sivTotal = sivTotal + _dms.sumdata("VehicleCosts", position, ofset)
                Next
            Next


            ' workshop labour etc
            For position = 38 To 45
                sivTotal = sivTotal + _dms.sumdata("VehicleCosts", position)
            Next

            Return _dms.Oconv(sivTotal, "MR2")
        End Get
    End Property
    Public ReadOnly Property UsedVehicleActualPurchasePrice As String
        Get
            ' Only the Used type reports field 7; Qualifying and Commercial vehicles report
            ' "0.00".
            If Me.VehicleType = NewUsed.Used Then
                Return DmsObject.datamr2("VehicleCosts", 7)
            Else
                Return "0.00"
            End If
        End Get
    End Property
    Public ReadOnly Property TotalExpectedVehicleCost As String
        Get
            ' zero at start, all pennies until exit
            Dim cash As Integer
            'basic vehicle price
            cash = cash + DmsObject.datanumeric("VehicleCosts", 7)
            'creadit
            If DmsObject.sumdata("VehicleCosts", 120) <> 0 Then
                ' Fields 120 and 46 reduce the total, while field 6 is added only when field 6 or
                ' field 38 is non-zero.
                cash = cash + (DmsObject.sumdata("VehicleCosts", 120) * -1)
            End If
            ' dealer leve;

            cash = cash + (DmsObject.sumdata("VehicleCosts", 46) * -1)

            If DmsObject.sumdata("VehicleCosts", 6) <> 0 Or DmsObject.sumdata("VehicleCosts", 38) <> 0 Then cash = cash + DmsObject.sumdata("VehicleCosts", 6)

            ' With no stock number loaded, as after ModelCode builds a price-list vehicle, the
            ' livery amount comes from the SalesOrder record instead of costs field 8.
            If StockNo = String.Empty Then
                cash = cash + DmsObject.sumdata("SalesOrder", 31)
            Else

                cash = cash + DmsObject.sumdata("VehicleCosts", 8)

            End If

            cash = cash + DmsObject.datanumeric("Model", 26)

            cash = cash - DmsObject.sumdata("VehicleCosts", 11)
            ' The penny total is divided by 100 and converted with CStr: 12345 becomes "123.45",
            ' and a whole amount such as 12300 becomes "123" with no decimals.
            Return CStr(cash / 100)
        End Get
    End Property

    Public ReadOnly Property TotalExpectedCost As String
        Get
            ' zero at start, all pennies until exit
            Dim cash As Integer
            'vehicle cost plus expected catalogue price
            cash = cash + (DmsObject.datanumeric("VehicleCosts", 7) + DmsObject.datanumeric("Model", 27))
            'creadit
            If DmsObject.sumdata("VehicleCosts", 120) <> 0 Then
                cash = cash + (DmsObject.sumdata("VehicleCosts", 120) * -1)
            End If
            ' dealer leve
            If DmsObject.datanumeric("VehicleCosts", 6) <> 0 Or DmsObject.datanumeric("VehicleCosts", 38) <> 0 Then _
                cash = cash + DmsObject.datanumeric("VehicleCosts", 6)
            '    stamp duty
            cash = cash + DmsObject.datanumeric("VehicleCosts", 4)
            'delivery charge
            cash = cash + DmsObject.datanumeric("VehicleCosts", 9)
            ' Livery
            If StockNo = String.Empty Then
                cash = cash + DmsObject.sumdata("SalesOrder", 31)

            Else

                cash = cash + DmsObject.sumdata("VehicleCosts", 8)
            End If
            'extra's
            cash = cash + DmsObject.sumdata("SalesOrder", 32)
            ' extra discount
            cash = cash + DmsObject.datanumeric("SalesOrder", 33)

            cash = cash + (DmsObject.datanumeric("VehicleCosts", 34) * -1)
            'aftersales discount
            If DmsObject.data("SalesOrder", 17, 3) <> String.Empty Then
                cash = cash + (DmsObject.datanumeric("SalesOrder", 17, 3) * -1)
            End If
            'incentive
            If DmsObject.datanumeric("Model", 26) <> 0 Then cash = cash + DmsObject.datanumeric("Model", 26)
            '   used to take price less discount , not any more has to be dealer discount
            Dim index As Integer
            ' Only discounts whose matching value in field 111 is filled are subtracted, and only
            ' when field 109 has a non-zero total: 109 = 500,300 with 111 = "X","" subtracts 500.
            Dim dealerDiscountTotal As Integer = DmsObject.sumdata("SalesOrder", 109)
            Dim dealerDiscount As Integer

            For index = 1 To DmsObject.Dcount("SalesOrder", 109)
                If DmsObject.data("SalesOrder", 111, index) <> String.Empty Then
                    dealerDiscount = dealerDiscount + DmsObject.data("SalesOrder", 109, index)
                End If
            Next

            If dealerDiscountTotal <> 0 Then
                cash = cash + (dealerDiscount * -1)
            End If

            'and stampy dutty du type
            cash = cash + DmsObject.datanumeric("SalesOrder", 15, 2)

            Return CStr(cash / 100)

        End Get
    End Property


    Public ReadOnly Property WriteDown As String
        Get

            ' The same field 11 sum that TotalExpectedVehicleCost subtracts, returned in pounds
            ' through CStr.
            Return CStr(DmsObject.sumdata("VehicleCosts", 11) / 100)
        End Get
    End Property

    Public ReadOnly Property CaravanType As String
        Get
            Try
                Dim stockStart As String
                ' The MAKES table is read on every call and its field 11 is indexed by the first
                ' dot part of the model code; any exception during this returns empty.
                _dms.createrecord("MakeTable", "MODEL.DATA", "MAKES", clsDmsData.ReadAction.ReadLock)
                stockStart = _dms.data("Vehicle", 1).Split(".")(0)
                Return _dms.datanumeric("MakeTable", 11, stockStart)


            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property


    Public ReadOnly Property FactoryOptionCount As Integer

        Get
            Try
                ' The count is field 2's value count, and the same call loads the FactoryOptions
                ' table named from the first two model code parts, so this has to run before the
                ' indexer below. Any exception sets the count to 0.
                FactoryOptionCount = _dms.Dcount("Vehicle", 2)
                _dms.createrecord("FactoryOptions", "MODEL.DATA", _dms.data("Vehicle", 1).Split(".")(0) & "." & _dms.data("Vehicle", 1).Split(".")(1) & ".F.OPTS", clsDmsData.ReadAction.ReadLock)

            Catch ex As Exception
                FactoryOptionCount = 0

            End Try


        End Get

    End Property

    Default Public ReadOnly Property FactoryOptionDescription(ByVal Offset As Integer) As String

        Get
            Dim optionDescription As String
            ' Each value in field 2 is a number that selects a value in FactoryOptions field 1. As
            ' the default property it is reached as vehicle(offset), counting from 1.
            optionDescription = _dms.data("FactoryOptions", 1, _dms.datanumeric("Vehicle", 2, Offset))


            Return optionDescription

        End Get

    End Property

    Public Property FactoryOptionList As String
        Get
            ' Field 2 as a whole; AddVehicle fills it from the form's factory options.
            Return _dms.data("Vehicle", 2)
        End Get
        Set(value As String)
            _dms.data("Vehicle", 2) = value
        End Set
    End Property

    Public ReadOnly Property DmsObject As clsDmsData
        Get

            ' Exposes the instance's own data object; callers that change records through it
            ' bypass LockRecord.
            Return _dms

        End Get
    End Property

    Private _user As lstType = lstType.Sales_Man
    Public Property User As lstType
        Get
            ' Selects which list StockList shows in ChooseVehicle; defaults to Sales_Man.
            Return _user
        End Get
        Set(value As lstType)
            _user = value
        End Set
    End Property

    Public Function ChooseVehicle(Optional AllowFromPriceList As Boolean = False) As String

        ' Runs the stock list as a modal dialog and returns Nothing if it is not closed with OK.
        Using stockListForm As New StockList()

            stockListForm.ListType = _user
            stockListForm.ReturnStockNoOnly = True
            stockListForm.AllowModelSelection = AllowFromPriceList

            stockListForm.ShowDialog()
            If stockListForm.DialogResult <> DialogResult.OK Then
                Return Nothing
            End If



            If stockListForm.StockNo <> String.Empty Then
                ' A stock number without a dot is completed with the list's branch, so "5001"
                ' picked on branch 2 loads "5001.2"; setting StockNo here loads all records.
                If stockListForm.StockNo.IndexOf(".") >= 0 Then
                    StockNo = stockListForm.StockNo
                Else
                    StockNo = stockListForm.StockNo & "." & stockListForm.BranchNo
                End If

            End If

            ' A model picked with no stock number, while none is loaded here either, builds a
            ' price-list vehicle through the ModelCode setter.
            If stockListForm.ModelCode <> String.Empty And _
                    stockListForm.StockNo = String.Empty And StockNo = String.Empty Then
                Me.ModelCode = stockListForm.ModelCode
            End If
        End Using

        Return StockNo

    End Function

    Private _Colour As String
    Public Property Colour As String
        Get
            Return _Colour
        End Get
        Set(value As String)
            _Colour = value
        End Set
    End Property


    Private Sub ReadStockColour()
        ' The StockNo setter clears Colour before each read, so a value set here belongs to the
        ' current stock number.
        If Me.Colour <> String.Empty Then
            Return
        End If

        _dms.createrecord("VehicleDetails", "CUSTOMERS.VEHICLES", ("VL." & _stockNo), clsDmsData.ReadAction.ReadLock)
        Dim intVal As Integer
        ' A numeric colour is an index into the model's COLOURS table, whose key uses the first
        ' two dot parts of the model code; any other text is used as the colour itself.
        If Int32.TryParse(_dms.data("VehicleDetails", 3), intVal) Then

            ' With a numeric colour but an empty model code, no lookup is done and Colour stays
            ' empty.
            If _dms.data("Vehicle", 1) <> String.Empty Then
                Dim ModelCodeArray() As String = _dms.data("Vehicle", 1).Split(".")
                _dms.createrecord("Colour", "MODEL.DATA", ModelCodeArray(0) & "." & ModelCodeArray(1) & ".COLOURS", clsDmsData.ReadAction.ReadLock)
                Me.Colour = _dms.data("Colour", 1, intVal)
                Return

            End If

        Else

            Me.Colour = _dms.data("VehicleDetails", 3)

        End If

    End Sub
    '********************************************************************************
    '*                            Choose Vehicle From Parts                         *
    '*                             parameters:   nothing                            *
    '* chooses and sets stock for used vehicles and returns stock number            *
    '********************************************************************************
    Function ChooseVehicleFromParts() As String

        ' Opens the short stock list in open-only mode; a chosen stock number is loaded through
        ' the StockNo setter, and cancel returns Nothing.
        Using ChooseUsedNumber As New frmShortStockList()
            ChooseUsedNumber.OpenOnly = True
            If ChooseUsedNumber.ShowDialog = DialogResult.OK Then
                If ChooseUsedNumber.StockNo <> String.Empty Then
                    StockNo = ChooseUsedNumber.StockNo
                End If


            Else
                Return Nothing

            End If
        End Using

        Return StockNo
    End Function

    Public Property ModelCode As String
        Get
            Return _dms.data("Vehicle", 1)

        End Get
        Set(value As String)

            ' Only acts when no stock number is loaded. It builds scratch Vehicle and VehicleCosts
            ' records under PARAMETERS JUNK, so price properties can work from a model alone.
            If StockNo = String.Empty Then
                _dms.createrecord(recordname:="Model", filename:="VEHICLE.MODELS", ID:=value, modeCode:=clsDmsData.ReadAction.ReadLock)
                _dms.createrecord(recordname:="Vehicle", filename:="PARAMETERS", ID:="JUNK", modeCode:=clsDmsData.ReadAction.CreateRecord)
                _dms.createrecord(recordname:="VehicleCosts", filename:="PARAMETERS", ID:="JUNK", modeCode:=clsDmsData.ReadAction.CreateRecord)


                _dms.data("Vehicle", 1) = value

                ' The scratch record is marked as new (field 8 and 9 at 0) and sold in 4.4, and
                ' copies the model's prices: Model 17, 21, 19 and 22 into costs 1, 4, 7 and 9.
                _dms.data("Vehicle", 5) = 1


                _dms.data("Vehicle", 4, 4) = "1"
                _dms.data("Vehicle", 6) = "1"
                _dms.data("Vehicle", 7) = [Date]()
                _dms.data("Vehicle", 8) = 0

                _dms.data("Vehicle", 9) = 0
                _dms.data("Vehicle", 10) = _dms.data("Model", 16)
                _dms.data("Vehicle", 14) = String.Empty

                _dms.data("Vehicle", 24) = [Date]()


                _dms.data("VehicleCosts", 1) = _dms.data("Model", 17)
                _dms.data("VehicleCosts", 4) = _dms.data("Model", 21)
                _dms.data("VehicleCosts", 7) = _dms.data("Model", 19)
                _dms.data("VehicleCosts", 9) = _dms.data("Model", 22)
                _dms.data("VehicleCosts", 10, 1) = 0
            End If


        End Set
    End Property

    Public Sub showVehicle()
        Dim status As FrmViewVehicleStatus
        ' Opens the status form without waiting, so this returns at once; the other overloads
        ' below wait for the form to close.
        status = New FrmViewVehicleStatus(Me.StockNo)


        status.BringToFront()
        status.Show()

    End Sub


    Public Sub ShowAppraisalSearch()

        Using appraisal As New frmAppraisalSearch()
            appraisal.ShowDialog()
        End Using
    End Sub
    Public Sub ShowVehicleasDialog()
        ' Same form as showVehicle but shown modally for the loaded stock number.
        Using status = New FrmViewVehicleStatus(Me.StockNo)
            status.ShowDialog()
        End Using
    End Sub
    Public Sub showVehicle(ByVal StockNo As String)
        ' Opens the status form for the given stock number without changing this instance's
        ' StockNo.
        Using status = New FrmViewVehicleStatus(StockNo)
            status.ShowDialog()
        End Using
    End Sub

    Public Sub StockImageEmailLauncher(ByVal VehImg As JalriTo.VehicleImages)
        ' Opens the e-mail form for the given image set modally; no vehicle state is used.
        Using EmailStockImg As New JalriTo.frmEmailStockImages(VehImg)
            EmailStockImg.ShowDialog()
        End Using
    End Sub

    Public Sub AddNewVehicleFromSalesOrder()
        ' Runs the add dialog in sales-order mode, then sends a message for the last stock number
        ' held, the user's staff number and "1".
        AddVehicle(True)

        Dim user = New User(False)

        _dms.CreateRecordOnly("tmp")

        _dms.data("tmp", 1) = _stockNo
        _dms.data("tmp", 2) = user.StaffNo
        _dms.data("tmp", 3) = "1"

        _dms.CallProg("WIN.VEHICLE.SEND.MESSAGE", _dms.record("tmp"))

    End Sub
    '*******************************************************************************
    '*                              Add New Vehicle                                *
    '*                             parameters:  form instance                      *
    '*         gets running number of stock, gets default prices, sales            *
    '*         order and purchases order number which are put                      *
    '*         into stock record, vat details, stock number +                      *
    '*         'created' message set to 'Reg ' + number                            *
    '*******************************************************************************
    Public Sub AddNewVehicle(Optional ByVal parent As Form = Nothing)
        ' Adds a vehicle with the dialog owned by the given form when there is one.
        AddVehicle(False, String.Empty, parent)
    End Sub
    Public Sub AddNewVehicle(ByVal orderNo As String)
        ' Passes the order number to the dialog through GetOrderNo before it is shown.
        AddVehicle(False, orderNo)
    End Sub

    Private Sub AddVehicle(ByVal FromSalesOrder As Boolean, Optional ByVal orderno As String = "", Optional ByVal Parent As Form = Nothing)
        Dim offset As Integer
        Dim firstStockNo As String
        Dim i As Integer

        Using AddNewVehicleForm As New frmAddNewVehicle(Me, FromSalesOrder)
            firstStockNo = String.Empty
            AddNewVehicleForm.GetOrderNo(orderno)
            ' In fleet mode with a colour code already set, the dialog is not shown: its colour is
            ' filled and its result forced to OK.
            If Fleet And ColourCode <> String.Empty Then

                AddNewVehicleForm.Colour = ColourCode
                AddNewVehicleForm.DialogResult = Windows.Forms.DialogResult.OK

            ElseIf Not IsNothing(Parent) Then
                AddNewVehicleForm.ShowDialog(Parent)
            Else
                AddNewVehicleForm.ShowDialog()
            End If

            If AddNewVehicleForm.DialogResult = DialogResult.OK Then

                '       Vehicle record affected by : starus, stock no, model code,factory, comments and contract number
                Dim ModelCount As Integer
                ' BatchQty sets how many stock records the loop below creates from the same form
                ' values.
                ModelCount = AddNewVehicleForm.BatchQty
                If IsNothing(_dms) Then
                    _dms = New clsDmsData
                End If


                _dms.createrecord(RecordName:="Model", FileName:="VEHICLE.MODELS", ID:=AddNewVehicleForm.ModelCode, modeCode:=clsDmsData.ReadAction.ReadLock)

                _dms.CreateRecordOnly("FactoryOptions")
                _dms.CreateRecordOnly("tmp")

                _dms.data("tmp", 1) = AddNewVehicleForm.ModelCode
                _dms.data("tmp", 2) = AddNewVehicleForm.FactoryOptions

                ' The factory options program replies with the option data for this model and
                ' option list; fields 3 and 5 of the reply feed VehicleCosts fields 2 and 8 below.
                _dms.record("FactoryOptions") = _dms.CallProg("WIN.VEHICLE.FACT.OPT.LIST", _dms.record("tmp"))
                _dms.record("FactoryOptions").StringVal.Split(clsDmsData.AM)

                For i = 1 To AddNewVehicleForm.BatchQty

                    Dim user = New User(False)

                    ' Each pass takes a fresh number from VEHICLE.STOCK.NUMBER. The first is saved
                    ' with the branch before _stockNo gets its own suffix: next number 5001 on
                    ' branch 2 gives "5001.2".
                    _stockNo = _dms.GetNextNumber("VEHICLE.STOCK.NUMBER")

                    If firstStockNo = String.Empty Then
                        firstStockNo = _stockNo & "." & user.BranchNo
                    End If


                    Dim FileText As PrideRel.DynamicArray
                    ' The currently loaded Vehicle record is copied before the forced creates and
                    ' put back after them, so each new record starts from that content; fields set
                    ' below then overwrite it.
                    FileText = _dms.record("Vehicle")
                    _stockNo = _stockNo & "." & user.BranchNo
                    _dms.createrecord(RecordName:="Vehicle", FileName:="VEHICLES.DATA", ID:=_stockNo, _
                                  modeCode:=clsDmsData.ReadAction.CreateRecordForce)

                    _dms.createrecord(RecordName:="VehicleCosts", FileName:="VEHICLES.PRICES", ID:=_stockNo, _
                                           modeCode:=clsDmsData.ReadAction.CreateRecordForce)

                    _dms.createrecord(RecordName:="VehicleDetails", FileName:="CUSTOMERS.VEHICLES", ID:=("VL." & _stockNo), modeCode:=clsDmsData.ReadAction.CreateRecordForce)


                    _dms.record("Vehicle") = FileText


                    _dms.data("Vehicle", 1) = AddNewVehicleForm.ModelCode

                    _dms.data("Vehicle", 5) = 1

                    _dms.data("Vehicle", 4, 4) = String.Empty

                    _dms.data("Vehicle", 6) = "1"
                    _dms.data("Vehicle", 7) = [Date]()
                    _dms.data("Vehicle", 8) = 0

                    _dms.data("Vehicle", 9) = 0
                    _dms.data("Vehicle", 10) = _dms.data("Model", 16)
                    ' Unlike the ModelCode setter, the sold flag 4.4 is cleared and the creating
                    ' user becomes the salesman.
                    _dms.data("Vehicle", 14) = user.StaffNo
                    _dms.data("Vehicle", 24) = [Date]()
                    _dms.data("Vehicle", 20) = AddNewVehicleForm.DateIn


                    _dms.data("Vehicle", 15, 1) = AddNewVehicleForm.SupplierName
                    _dms.data("Vehicle", 15, 2) = user.CompanyNo & AddNewVehicleForm.Supplier

                    _dms.data("VehicleDetails", 95) = AddNewVehicleForm.BoatName

                    _dms.data("VehicleDetails", 7, 1) = AddNewVehicleForm.ChassisNo

                    _dms.data("Vehicle", 95) = AddNewVehicleForm.BoatName

                    _dms.data("Vehicle", 15, 3) = AddNewVehicleForm.OrderNo

                    If AddNewVehicleForm.OurOrderNo <> String.Empty Then
                        _dms.data("Vehicle", 86, 1) = AddNewVehicleForm.OurOrderNo
                        _dms.data("Vehicle", 86, 2) = [Date]()
                        _dms.data("Vehicle", 86, 3) = user.StaffNo

                    End If

                    _dms.data("VehicleCosts", 1) = _dms.data("Model", 17)
                    _dms.data("VehicleCosts", 4) = _dms.data("Model", 21)
                    _dms.data("VehicleCosts", 7) = _dms.data("Model", 19)
                    _dms.data("VehicleCosts", 9) = _dms.data("Model", 22)


                    _dms.data("VehicleCosts", 10, 1) = 0


                    _dms.data("Vehicle", 2) = AddNewVehicleForm.FactoryOptions
                    _dms.data("VehicleCosts", 2, offset) = _dms.data("FactoryOptions", 3)

                    _dms.data("VehicleCosts", 8, offset) = _dms.data("FactoryOptions", 5)


                    ' The model code's dots are replaced with Chr(253) for the details record.
                    _dms.data("VehicleDetails", 1) = AddNewVehicleForm.ModelCode.Replace(".", Chr(253))


                    ' Runs after field 10 is copied from the model, because AddCaravanReg chooses
                    ' by field 10.
                    AddCaravanReg()

                    _dms.data("VehicleDetails", 3) = AddNewVehicleForm.Colour
                    ' ColourCode is set from the form on each pass, so a later fleet call can skip
                    ' the dialog using it.
                    Me.ColourCode = AddNewVehicleForm.Colour
                    _dms.data("VehicleDetails", 4) = AddNewVehicleForm.Trim

                    If _dms.data("Model", 124) <> String.Empty Then
                        _dms.data("Vehicle", 97) = _dms.data("Model", 124)
                    End If
                    ' All three records are written before WIN.VEHICLE.XREF runs, so the program
                    ' is sent a stock number that already exists in the files.
                    _dms.WriteRecord("Vehicle")
                    _dms.WriteRecord("VehicleDetails")
                    _dms.WriteRecord("VehicleCosts")

                    _dms.CreateRecordOnly("tmp")
                    _dms.data("tmp", 1) = _stockNo

                    _dms.CallProg("WIN.VEHICLE.XREF", _dms.record("tmp"))


                    If AddNewVehicleForm.CreateOrder Then
                        CreatePurchaseOrder(_stockNo)
                    End If

                Next
                ' Fleet mode shows no message; a batch message names the first and last stock
                ' numbers created.
                If Not Fleet Then
                    If AddNewVehicleForm.BatchQty > 1 Then
                        DmsMsgbox("Stock No's " & firstStockNo & " to " & _stockNo & " Created", MsgBoxStyle.Exclamation, "Add New Vehicle")
                    Else
                        DmsMsgbox("Stock No " & _stockNo.Split(".")(0) & " Created", MsgBoxStyle.Information, "Add New Vehicle")
                    End If
                End If
            End If

            ' The stock rebuild program runs whether the dialog was accepted or cancelled.
            _dms.CreateRecordOnly("tmp")

            _dms.CallProg("WIN.STOCK.UPDATE.LAST.REBUILD", _dms.record("tmp"))
        End Using

    End Sub

    Private _Fleet As Boolean
    ''' <summary>
    ''' Fleet mode suppresses the summary messages and, with ColourCode set, the add dialog.
    ''' </summary>
    Property Fleet As Boolean
        Get
            Return _Fleet
        End Get
        Set(value As Boolean)
            _Fleet = value
        End Set
    End Property
    Private _ColourCode As String
    Property ColourCode As String
        Get
            Return _ColourCode
        End Get
        Set(value As String)
            _ColourCode = value
        End Set
    End Property

    '*******************************************************************************
    '                                Add Caravan Reg
    '                               parameters: nothing
    ' adds caravan reg to vehicle and vehicle details if vechile.type = type of caravan
    '       parameters:vehicle details record read, caravan reg vehciple detail updated
    '*******************************************************************************
    Private Sub AddCaravanReg()
        Dim vehicleReg As String

        ' Types "2" and "4" in field 10 get a generated REG number in both the vehicle and the
        ' details record, replacing any registration already there.
        If _dms.data("Vehicle", 10) = "2" Or _dms.data("Vehicle", 10) = "4" Then
            vehicleReg = "REG" & _dms.GetNextNumber("CARAVAN.INDEX.NUMBER")
            _dms.data("Vehicle", 12) = vehicleReg
            _dms.data("VehicleDetails", 2) = vehicleReg
        End If

    End Sub


    '*******************************************************************************
    '*                              Vehicle Stock  View                            *
    '*******************************************************************************
    Sub VehicleStockView()

        Using FrmVehicleStockView As New frmVehicleStock()
            FrmVehicleStockView.ShowDialog()
        End Using

    End Sub

    '*******************************************************************************
    '*                              Create Workshop Order                          *
    '*******************************************************************************
    Function CreateWorkshopOrder() As Boolean

        ' The job card form gets this instance and its shared data object. The result is False
        ' when a job was saved and opened for progress, or when the form was cancelled, and True
        ' otherwise.
        Using JobCardForm As New frmCreateWorkshopOrder(Me, _dms, True)
            JobCardForm.ShowInTaskbar = True
            JobCardForm.ShowDialog()

            'check if user cancelled and if saved job were caledd succesfully before attempting to open used vhcile
            If JobCardForm.GoToJobNo <> "" Then
                PrilaTec.JobCard.DisplayJobProgress(JobCardForm.GoToJobNo)


                Return False

            End If

            If JobCardForm.WasCancelled Then Return False
        End Using

        Return True

    End Function

    Function PdiDate() As String
        ' The PDI date is field 23, the same field that IsPdiComplete and the PDI flag in Status
        ' test.
        Return _dms.dataDate("Vehicle", 23)
    End Function

    '*******************************************************************************
    '*                                   Update                                    *
    '*                    checks if record still there, then updates...            *
    '*******************************************************************************

    Sub Update()

        ' An empty Vehicle record means nothing was loaded, so the lock flag is cleared and
        ' nothing is written.
        If _dms.record("Vehicle").StringVal = String.Empty Then
            _locked = False
            Exit Sub
        End If


        ' Only Vehicle and VehicleCosts are written; changes held in VehicleDetails, SalesOrder or
        ' VehicleExtended records are not saved here.
        _dms.WriteRecord("Vehicle")

        _dms.WriteRecord("VehicleCosts")

        Dim dummy As New PrideRel.DynamicArray
        dummy.Replace(StockNo, "1")

        _locked = False

    End Sub


    '********************************************************************************
    '*                                Create Purchase Order                         *
    '*             parameters: StockNo: stock no purchase order is to be open for.. *
    '********************************************************************************
    Sub CreatePurchaseOrder(ByVal StockNo As String)

        _dms.CreateRecordOnly("VehicleOrderDetails")
        _dms.CreateRecordOnly("tmp")

        _dms.data("tmp", 1) = StockNo

        ' The purchase order program replies with order details; a value in field 3 sends the
        ' order by e-mail, with the subject taken from the first dot part of field 2.
        _dms.record("VehicleOrderDetails") = _dms.CallProg("WIN.VEHICLE.CREATE.PURCHASE.ORDER", _dms.record("tmp"))


        Dim user As New User(False)
        Dim functionObject = New Functions

        If _dms.data("VehicleOrderDetails", 3) <> String.Empty Then
            functionObject.EmailDocument("VEHICLEPURCHASEORDER", StockNo,
                             user.BranchNo, _dms.data("VehicleOrderDetails", 3),
                         "Purchase Order " & _dms.data("VehicleOrderDetails", 2).Split(".")(0),
                         "Please can you supply Vehicle as per attached purchase Order", False, "")
        Else
            ' Without field 3 the purchase order document is produced through GetDocument instead.
            functionObject.GetDocument("VEHICLEPURCHASEORDER", StockNo, True, user.BranchNo, True, 5, 1, True)
        End If

    End Sub

    '********************************************************************************
    '*                               Post Auto Consignment                          *
    '*             parameters: StockNo: stock no to prepare consignment entry for.. *
    '********************************************************************************
    Sub PostAutoConsignment(ByVal StockNo As String, ByVal ConsignmentNo As String)


        ' Empties VehicleDetails and tmp before the call so the reply starts from a clean record.
        _dms.CreateRecordOnly("VehicleDetails")
        _dms.CreateRecordOnly("tmp")
        _dms.data("tmp", 1) = StockNo

        ' Replaces the cached VehicleDetails record. ChassisNo then reuses this reply instead of
        ' reading CUSTOMERS.VEHICLES, until the next StockNo change.
        _dms.record("VehicleDetails") = _dms.CallProg("WIN.VEHICLE.DETAILS", _dms.record("tmp"))

        Using postConsignment As New frmPostConsignment(StockNo,
        _dms.record("VehicleDetails").StringVal, ConsignmentNo)
            postConsignment.ShowDialog()
        End Using

    End Sub


    '********************************************************************************
    '*                               Post Auto Invoice                          *
    '*             parameters: StockNo: stock no to prepare consignment entry for.. *
    '********************************************************************************
    Sub PostAutoInvoice(ByVal StockNo As String, ByVal InvoiceNo As String)

        _dms.CreateRecordOnly("VehicleDetails")
        _dms.CreateRecordOnly("tmp")
        _dms.data("tmp", 1) = StockNo

        ' Uses the same details reply as PostAutoConsignment and hands its raw text to the
        ' purchase invoice form.
        _dms.record("VehicleDetails") = _dms.CallProg("WIN.VEHICLE.DETAILS", _dms.record("tmp"))

        Using postPurchaseInvoice As New frmPostPurchaseInvoice(StockNo, _
        _dms.record("VehicleDetails").StringVal, InvoiceNo)
            postPurchaseInvoice.ShowDialog()
        End Using

    End Sub

    '********************************************************************************
    '*                               Post Auto Invoice                          *
    '*             parameters: StockNo: stock no to prepare consignment entry for.. *
    '********************************************************************************
    Sub PostAutoInvoice(ByVal StockNo As String, ByVal InvoiceNo As String, ByVal Make As String)

        _dms.CreateRecordOnly("VehicleDetails")
        _dms.CreateRecordOnly("tmp")
        _dms.data("tmp", 1) = StockNo

        ' Same as the two-argument overload, with the make passed on to the form.
        _dms.record("VehicleDetails") = _dms.CallProg("WIN.VEHICLE.DETAILS", _dms.record("tmp"))

        Using postPurchaseInvoice As New frmPostPurchaseInvoice(StockNo,
        _dms.record("VehicleDetails").StringVal, InvoiceNo, Make)

            postPurchaseInvoice.ShowDialog()
        End Using

    End Sub

    Sub PostBonus(ByVal StockNo As String, ByVal DocNo As String, ByVal VinNo As String, ByVal Make As String)

        _dms.CreateRecordOnly("VehicleDetails")
        _dms.CreateRecordOnly("tmp")
        _dms.data("tmp", 1) = StockNo

        ' The details reply is passed to the bonus form with the document, chassis and make
        ' values.
        _dms.record("VehicleDetails") = _dms.CallProg("WIN.VEHICLE.DETAILS", _dms.record("tmp"))

        Using frm As New frmPostBonus(StockNo,
        _dms.record("VehicleDetails").StringVal, DocNo, VinNo, Make)

            frm.ShowDialog()
        End Using

    End Sub


    Public ReadOnly Property DealerOptionCount As Integer
        Get
            ' Dealer options are the values of field 3; their prices sit in sub-values of
            ' VehicleCosts field 3 at the same position.
            Return _dms.Dcount("Vehicle", 3)

        End Get
    End Property

    Public ReadOnly Property DealerOptionDescription(ByVal Offset As Integer)

        Get
            Return _dms.data("Vehicle", 3, Offset)


        End Get
    End Property

    ' DELETE ALL DEFAULT OPTIONS FROM VEHICLE ATTACHED TO DEALER OPTIONS AS PER PURCHASE ORDER
    Sub ClearOptions()
        LockRecord()
        ' Both fields are emptied only when a Vehicle record is loaded, after LockRecord has taken
        ' the write locks.
        If _dms.record("Vehicle").StringVal <> String.Empty Then
            _dms.data("Vehicle", 3) = String.Empty
            _dms.data("VehicleCosts", 3) = String.Empty
        End If
    End Sub

    Sub AddDealerOption(Description As String, SalePrice As String, vat As String, Cost As String)

        ' The new option goes one past the current count: with two options it is written at
        ' position 3, as sale price, VAT and cost in sub-values 1 to 3.
        Dim NewNumber As Integer = _dms.Dcount("Vehicle", 3) + 1

        LockRecord()
        _dms.data("Vehicle", 3, NewNumber) = Description
        _dms.datamr2("VehicleCosts", 3, NewNumber, 1) = SalePrice
        _dms.datamr2("VehicleCosts", 3, NewNumber, 2) = vat
        _dms.datamr2("VehicleCosts", 3, NewNumber, 3) = Cost

    End Sub

    Public ReadOnly Property IsSalesOrderRaised() As Boolean
        Get
            ' Field 38 holds the linked quote key that the StockNo setter reads.
            If _dms.data("Vehicle", 38) <> String.Empty Then
                Return True

            End If
            Return False
        End Get

    End Property

    Public ReadOnly Property IsInPhysicalStock As Boolean
        Get
            ' Field 21 marks physical arrival; field 20 alone, the due date, does not count.
            If _dms.data("Vehicle", 21) = String.Empty Then
                Return False
            End If

            Return True


        End Get
    End Property

    Public ReadOnly Property IsInvoiced As Boolean
        Get
            ' The same test as InvoiceDate, so a value of "1" in field 29 makes the vehicle count
            ' as not invoiced.
            If _dms.data("Vehicle", 26) <> String.Empty And _dms.data("Vehicle", 29) <> "1" Then
                Return True
            Else
                Return False
            End If

        End Get
    End Property

    Public ReadOnly Property IsAdopted As Boolean
        Get
            ' Any value in field 22 counts as adopted; SalesmansSIV chooses its cost fields by
            ' this.
            If _dms.data("Vehicle", 22) <> String.Empty Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property
    Public Sub AdoptVehicleFromCommission()

        ' Sets 19.3 and the adoption date in memory without LockRecord; Update writes them.
        _dms.data("Vehicle", 19, 3) = 1
        _dms.data("Vehicle", 22) = [Date]()


    End Sub
    Public ReadOnly Property IsDelivered As Boolean
        Get
            If _dms.data("Vehicle", 25) = String.Empty Then
                Return False
            Else
                Return True

            End If
        End Get
    End Property
    Public ReadOnly Property IsPdiComplete As Boolean
        Get
            If _dms.data("Vehicle", 23) <> String.Empty Then
                Return True
            Else
                Return False
            End If

        End Get
    End Property
    Public ReadOnly Property IsClosed As Boolean
        Get
            ' An odd number of field 54 values means closed: three values give True and two give
            ' False.
            If _dms.Dcount("Vehicle", 54) Mod 2 = 1 Then
                Return True
            Else
                Return False
            End If

        End Get
    End Property

    Public ReadOnly Property isReservedForCustomer As Boolean
        Get
            ' Any value in field 80 counts as reserved; ReserveVehicle fills values 1, 2, 4 and 5.
            If _dms.data("Vehicle", 80) <> String.Empty Then
                Return True
            Else

                Return False
            End If

        End Get
    End Property

    Public ReadOnly Property ReservedSalesmanName As String
        Get
            ' The PROFILE.TABLES table 6 is read only when no record named Salesman exists.
            ' SalesmanName reads STAFF under the same name, so this uses whichever was loaded
            ' last.
            If Not _dms.RecordExists("Salesman") Then
                _dms.createrecord("Salesman", "PROFILE.TABLES", "6", clsDmsData.ReadAction.ReadLock)
            End If

            Try

                ' Value 80.1 indexes table field 1; any exception returns empty.
                Return _dms.data("Salesman", 1, _dms.datanumeric("Vehicle", 80, 1))
            Catch ex As Exception
                Return String.Empty
            End Try

        End Get
    End Property

    Public ReadOnly Property ReservedDate As String
        Get
            Return _dms.dataDate("Vehicle", 80, 2)
        End Get
    End Property
    Public ReadOnly Property ReservedCustomerName As String
        Get
            Return _dms.data("Vehicle", 80, 4)
        End Get
    End Property

    Public ReadOnly Property ReservedCustomerId As String
        Get
            Return _dms.data("Vehicle", 80, 5)
        End Get
    End Property

    Public Sub ReservedRelease()

        ' Writes and unlocks the record first, because the cancel program changes the vehicle on
        ' the host side.
        Update()

        _dms.CreateRecordOnly("tmp")

        _dms.data("tmp", 1) = StockNo
        _dms.record("tmp") = _dms.CallProg("WIN.VEHICLE.RESERVE.CANCEL", _dms.record("tmp"))

        ' A reply of "0" in field 1 means the cancel was refused, and field 2 carries the reason.
        If _dms.data("tmp", 1) = "0" Then
            MsgBox("Can't cancel reservation: " & _dms.data("tmp", 2), MsgBoxStyle.Exclamation)

        End If

        ' Setting StockNo again reloads every record so this instance shows the state left by the
        ' cancel program.
        StockNo = _stockNo


    End Sub
    Public Sub ReserveVehicle(salesman As String, customerName As String, customerId As String)


        ' Locks first, fills the reservation values in field 80, then Update writes and unlocks.
        LockRecord()

        _dms.data("Vehicle", 80, 1) = salesman
        _dms.data("Vehicle", 80, 2) = [Date]()
        _dms.data("Vehicle", 80, 4) = customerName
        _dms.data("Vehicle", 80, 5) = customerId

        Update()


    End Sub

    Public Event DealFileMadeUpDateChanged As EventHandler

    Property DealFileMadeUpDate As String
        Get
            Return _dms.dataDate("Vehicle", 84)

        End Get
        Set(value As String)
            ' Each setter below takes the lock before writing and raises its event after the new
            ' value is in place.
            LockRecord()
            _dms.dataDate("Vehicle", 84) = value
            RaiseEvent DealFileMadeUpDateChanged(Me, New System.EventArgs)

        End Set
    End Property

    Public Event CommissionableCostChanged As EventHandler
    Public Event CommissionableCostDateChanged As EventHandler

    Property CommissionableCost As String


        Get

            Return _dms.datamr2("Vehicle", 83, 1)

        End Get
        Set(value As String)
            LockRecord()
            ' The date in 83.2 is stamped whenever the cost changes, so both change events fire
            ' together.
            _dms.datamr2("Vehicle", 83, 1) = value.ToString
            _dms.data("Vehicle", 83, 2) = [Date]()

            RaiseEvent CommissionableCostChanged(Me, New System.EventArgs)
            RaiseEvent CommissionableCostDateChanged(Me, New System.EventArgs)

        End Set
    End Property

    ReadOnly Property CommissionableCostDate As String


        Get

            Return _dms.dataDate("Vehicle", 83, 2)

        End Get

    End Property

    ReadOnly Property ManufacturersStatus As String


        Get

            Return _dms.data("Vehicle", 82)

        End Get

    End Property

    Public Event OurOrderNoChanged As EventHandler
    Property OurOrderNo As String


        Get

            Return _dms.data("Vehicle", 86)

        End Get

        Set(value As String)
            LockRecord()


            _dms.data("Vehicle", 86) = value
            RaiseEvent OurOrderNoChanged(Me, New System.EventArgs)
        End Set


    End Property
    Public Event DateSupplierToBePaidChanged As EventHandler
    Property DateSupplierToBePaid As String
        Get

            Return _dms.dataDate("Vehicle", 81, 1)

        End Get
        Set(value As String)
            ' Only a valid date later than now is stored; any other value is ignored without an
            ' event.
            If IsDate(value) AndAlso value > Now() Then
                LockRecord()

                _dms.dataDate("Vehicle", 81, 1) = value
                RaiseEvent DateSupplierToBePaidChanged(Me, New System.EventArgs)
            End If

        End Set

    End Property
    Public Event DateSupplierPaidChanged As EventHandler
    Property DateSupplierPaid As String
        Get

            Return _dms.dataDate("Vehicle", 81, 2)

        End Get
        Set(value As String)
            ' Any valid date is stored here, past dates included.
            If IsDate(value) Then
                LockRecord()
                _dms.dataDate("Vehicle", 81, 2) = value
                RaiseEvent DateSupplierPaidChanged(Me, New System.EventArgs)
            End If

        End Set
    End Property
    Public Event DateSupplierOrderRaisedChanged As EventHandler

    '  DateSupplierOrderRaised	500 (draft order N/A)	85
    Property DateSupplierOrderRaised As String
        Get

            Return _dms.dataDate("Vehicle", 85)

        End Get
        Set(value As String)
            LockRecord()
            _dms.dataDate("Vehicle", 85) = value
            RaiseEvent DateSupplierOrderRaisedChanged(Me, New System.EventArgs)
        End Set

    End Property

    ReadOnly Property MechPrepCount As Integer
        Get
            Dim MechPrepSubCount As Integer
            MechPrepCount = 0
            ' Counts positions in field 62 whose matching field 73 flag is "1": flags 1, 0, 1 give
            ' 2.
            For MechPrepSubCount = 1 To _dms.Dcount("Vehicle", 62)
                If _dms.data("Vehicle", 73, MechPrepSubCount) = "1" Then
                    MechPrepCount = MechPrepCount + 1
                End If
            Next

        End Get
    End Property

    ReadOnly Property MechPrepDescription(Count As Integer) As String
        Get
            Dim MechPrepSubCount As Integer
            Dim MechPrepItems As Integer = 0
            ' Returns the description of the Count-th flagged item: with flags 1, 0, 1, a Count of
            ' 2 returns value 3 of field 62; a Count past the end returns empty.
            For MechPrepSubCount = 1 To _dms.Dcount("Vehicle", 62)
                If _dms.data("Vehicle", 73, MechPrepSubCount) = "1" Then
                    MechPrepItems = MechPrepItems + 1
                    If MechPrepItems = Count Then Return _dms.data("Vehicle", 62, MechPrepSubCount)

                End If
            Next
            Return String.Empty

        End Get
    End Property


    Sub MechPrepRequested(Count As Integer)
        Dim MechPrepSubCount As Integer
        Dim MechPrepItems As Integer = 0

        For MechPrepSubCount = 1 To _dms.Dcount("Vehicle", 62)
            If _dms.data("Vehicle", 73, MechPrepSubCount) = "1" Then
                MechPrepItems = MechPrepItems + 1
                ' Changing the flag to "2" removes the item from MechPrepCount, so positions of
                ' later items shift down by one. It neither locks nor writes.
                If MechPrepItems = Count Then _dms.data("Vehicle", 73, MechPrepSubCount) = "2"

            End If
        Next


    End Sub

    ''' <summary>
    ''' As an Async Sub the call returns to its caller at the first Await that does not complete at
    ''' once; the rest, including the writes, then continues later.
    ''' </summary>
    Public Async Sub AddUsedVehicle(Optional ByVal parent As Form = Nothing)

        _logger.LogEntry("Adding used vehicle", ApplicationLogLevel.Debug)

        Dim user = New User(False)
        Dim vtype As String

        Using AddNewUsedVehicleForm = New frmAddUsedVehicle(Me)


            If Not IsNothing(parent) Then
                AddNewUsedVehicleForm.ShowDialog(parent)
            Else
                AddNewUsedVehicleForm.ShowDialog()
            End If

            AddNewUsedVehicleForm.BringToFront()


            ' Cancel returns before any record is created and before the stock rebuild program
            ' runs.
            If AddNewUsedVehicleForm.DialogResult = DialogResult.OK Then

                If IsNothing(_dms) Then
                    _dms = New clsDmsData
                End If

                vtype = AddNewUsedVehicleForm.VehicleType

                ' The new stock number gets the user's branch suffix in one step, unlike
                ' AddVehicle.
                _stockNo = _dms.GetNextNumber("VEHICLE.STOCK.NUMBER") & "." & user.BranchNo

                Dim FileText As PrideRel.DynamicArray
                ' The loaded Vehicle record is copied before the forced creates and restored
                ' afterwards, so the new record starts from it.
                FileText = _dms.record("Vehicle")


                _dms.createrecord(RecordName:="Vehicle", FileName:="VEHICLES.DATA", ID:=_stockNo, _
                               modeCode:=clsDmsData.ReadAction.CreateRecordForce)

                _dms.createrecord(RecordName:="VehicleCosts", FileName:="VEHICLES.PRICES", ID:=_stockNo, _
                                       modeCode:=clsDmsData.ReadAction.CreateRecordForce)

                _dms.createrecord(RecordName:="VehicleDetails", FileName:="CUSTOMERS.VEHICLES", ID:=("VL." & _stockNo), _
                               modeCode:=clsDmsData.ReadAction.CreateRecordForce)

                _dms.createrecord(RecordName:="Model", FileName:="VEHICLE.MODELS", ID:=AddNewUsedVehicleForm.ModelCode, _
                           modeCode:=clsDmsData.ReadAction.ReadLock)

                _dms.createrecord("VehicleExtended", "VEHICLE.EXTENDED", _stockNo, clsDmsData.ReadAction.ReadLock)

                Dim vref As String = AddNewUsedVehicleForm.VehicleType

                _dms.CreateRecordOnly("existing")
                _dms.data("existing", 1) = AddNewUsedVehicleForm.existingStockNumber

                ' The details record comes from a program reply built from the existing stock
                ' number entered on the form, replacing the record created just above.
                _dms.record("VehicleDetails") = _dms.CallProg("WIN.EXISTING.STOCK.VEHICLE.VL", _dms.record("existing"))

                _dms.record("Vehicle") = FileText

                _dms.data("Vehicle", 1) = AddNewUsedVehicleForm.ModelCode

                _dms.data("Vehicle", 5) = 1

                _dms.data("Vehicle", 4, 4) = String.Empty
                _dms.data("Vehicle", 6) = "1"
                _dms.data("Vehicle", 7) = [Date]()
                _dms.data("Vehicle", 4, 28) = AddNewUsedVehicleForm.SourceofSupply
                Dim vatStatus As String = AddNewUsedVehicleForm.VatStatus

                ' VAT status 1 sets field 9 to 1, or for type "5" to the rate divided by 10;
                ' statuses 2 and 3 set it to 0. Field 10 is then overwritten by the vehicle type
                ' in every case.
                Select Case vatStatus


                    Case Is = 1

                        If AddNewUsedVehicleForm.VehicleType = "5" Then
                            _dms.createrecord("Vat", "PARAMETERS", "VAT.RATES." & user.CompanyNo, clsDmsData.ReadAction.ReadLock)
                            If _dms.data("Vat", 1) = String.Empty Then _dms.createrecord("Vat", "PARAMETERS", "VAT.RATES", clsDmsData.ReadAction.ReadLock)
                            _dms.data("Vehicle", 9) = CDec(_dms.data("Vat", 2, 1)) / 10
                        Else
                            _dms.data("Vehicle", 9) = 1
                        End If


                        _dms.data("Vehicle", 10) = 0
                    Case Is = 2


                        _dms.data("Vehicle", 9) = 0
                        _dms.data("Vehicle", 10) = 0
                    Case Is = 3
                        _dms.data("Vehicle", 9) = 0
                        _dms.data("Vehicle", 10) = 1

                End Select
                _dms.data("Vehicle", 10) = AddNewUsedVehicleForm.VehicleType

                ' Field 8 of 1 marks the record as non-new for VehicleType and Status.
                _dms.data("Vehicle", 8) = 1
                _dms.data("Vehicle", 12) = AddNewUsedVehicleForm.RegNo
                _dms.data("Vehicle", 14) = user.StaffNo
                _dms.data("Vehicle", 24) = [Date]()
                _dms.data("Vehicle", 20) = AddNewUsedVehicleForm.DateDue


                _dms.data("Vehicle", 15, 1) = AddNewUsedVehicleForm.SupplierName
                _dms.data("Vehicle", 15, 2) = user.CompanyNo & AddNewUsedVehicleForm.Supplier
                _dms.data("Vehicle", 15, 3) = String.Empty
                _dms.data("VehicleDetails", 77) = AddNewUsedVehicleForm.CapCode
                _dms.data("VehicleExtended", 30) = AddNewUsedVehicleForm.CapCode

                _dms.data("Vehicle", 95) = AddNewUsedVehicleForm.BoatName

                _dms.data("VehicleDetails", 1) = AddNewUsedVehicleForm.ModelCode.Replace(".", Chr(253))
                _dms.data("VehicleDetails", 2) = AddNewUsedVehicleForm.RegNo
                ' Runs after the registration from the form is stored, so types "2" and "4" get a
                ' generated REG number in its place.
                AddCaravanReg()
                _dms.data("VehicleDetails", 95) = AddNewUsedVehicleForm.BoatName

                _dms.data("VehicleDetails", 3) = AddNewUsedVehicleForm.Colour
                _dms.datamr2("VehicleCosts", 1) = AddNewUsedVehicleForm.RetailPrice
                _dms.datamr2("VehicleCosts", 7) = AddNewUsedVehicleForm.PurchasePrice

                _dms.datamr2("Vehicle", 19, 6) = AddNewUsedVehicleForm.PurchasePrice

                _dms.data("VehicleDetails", 7, 1) = AddNewUsedVehicleForm.Chassis
                _dms.data("VehicleDetails", 9, 1) = AddNewUsedVehicleForm.Engine
                _dms.data("VehicleDetails", 13, 2) = AddNewUsedVehicleForm.RegDate
                _dms.data("VehicleDetails", 23) = AddNewUsedVehicleForm.Mileage
                ' The mileage date in field 24 is stamped only when a mileage was entered.
                If AddNewUsedVehicleForm.Mileage <> String.Empty Then


                    _dms.datanumeric("VehicleDetails", 24) = [Date]()
                End If
                _dms.data("VehicleDetails", 75) = AddNewUsedVehicleForm.ExtendedData
                _dms.data("VehicleDetails", 76) = AddNewUsedVehicleForm.GlassCodes

                _dms.data("VehicleDetails", 78) = AddNewUsedVehicleForm.ClassCode

                _dms.data("Vehicle", 13) = AddNewUsedVehicleForm.PurchasedBy

                _dms.data("Vehicle", 4, 5) = AddNewUsedVehicleForm.WebSite
            Else
                Return
            End If

            Try
                ' The valuation is awaited before the records are written, so the field 146 values
                ' it sets are saved with the rest.
                If AddNewUsedVehicleForm.AutoCapLookup Then
                    _logger.LogEntry($"Auto cap lookup enabled - executing... 
                    Regno: {AddNewUsedVehicleForm.RegNo} - Regdate:{_dms.dataDate("VehicleDetails", 13, 2)} - Classcode:{AddNewUsedVehicleForm.ClassCode} - CapId:{AddNewUsedVehicleForm.CapCode} - Mileage:{AddNewUsedVehicleForm.Mileage}", ApplicationLogLevel.Debug)
                    Await ExecuteValuationAsync(AddNewUsedVehicleForm.RegNo, _dms.dataDate("VehicleDetails", 13, 2), AddNewUsedVehicleForm.ClassCode, AddNewUsedVehicleForm.CapCode, AddNewUsedVehicleForm.Mileage)
                    _logger.LogEntry("Cap lookup complete", ApplicationLogLevel.Debug)
                End If
            Catch ex As Exception

            End Try
            ' With the AUTOTRADER licence, flag 4.18 is set before the write, and the update
            ' program runs after the cross-reference call.
            If _dms.hasLicence("AUTOTRADER") Then

                _dms.data("Vehicle", 4, 18) = "1"

            End If

            _dms.WriteRecord("Vehicle")
            _dms.WriteRecord("VehicleDetails")
            _dms.WriteRecord("VehicleCosts")
            _dms.WriteRecord("VehicleExtended")


            _dms.CreateRecordOnly("tmp")
            _dms.data("tmp", 1) = _stockNo

            _dms.CallProg("WIN.VEHICLE.XREF", _dms.record("tmp"))

            If _dms.hasLicence("AUTOTRADER") Then

                _dms.CreateRecordOnly("param")
                _dms.data("param", 1) = _stockNo
                _dms.data("param", 210) = user.StaffNo
                _dms.record("resp") = _dms.CallProg("WIN.VEHICLE.UPDATE", _dms.record("param"))

            End If

            Try

                ' Showing the record sets StockNo, which reloads all records from the files before
                ' the status form opens.
                If AddNewUsedVehicleForm.displayRecord Then
                    StockNo = _stockNo
                    showVehicle()
                Else
                    DmsMsgbox("Stock No " & _stockNo.Split(".")(0) & " Created", MsgBoxStyle.Information, "Add Used Vehicle")

                End If

            Catch ex As Exception

            End Try

            ' The stock rebuild runs after every accepted add.
            _dms.CreateRecordOnly("tmp")

            _dms.CallProg("WIN.STOCK.UPDATE.LAST.REBUILD", _dms.record("tmp"))
        End Using

        ' Vehicle types 2 to 5 go on to open the workshop order dialog after the add form has
        ' closed.
        Select Case vtype
            Case 2 To 5
                CreateWorkshopOrder()
        End Select

    End Sub

    Private Async Function ExecuteValuationAsync(ByVal regNo As String, regDate As String, classCode As String, capId As String, mileage As String) As Task

        Try
            ' The valuation type is read without a lock. A blank value is treated as CAP in memory
            ' only, and CAP is the only type acted on.
            _dms.createrecord("settings", "PARAMETERS", "CAP.TYPE", clsDmsData.ReadAction.ReadNoLock)
            If _dms.data("settings", 1, 0, 0) = "" Then
                _dms.data("settings", 1, 0, 0) = "CAP"
            End If

            Select Case _dms.data("settings", 1, 0, 0)
                Case "CAP"
                    ' Registration and mileage must both be non-empty, or no lookup is made.
                    If regNo <> "" And mileage <> "" Then
                        Await ExecuteCapValuationAsync(regNo, mileage)
                    End If
            End Select
        Catch ex As Exception
            DmsMsgbox($"Cap lookup failed - {ex.Message}", MsgBoxStyle.OkOnly, Nothing)
            _logger.LogEntry($"Cap Lookup Failed - {ex.Message}", ApplicationLogLevel.Error)
        End Try

    End Function

    Private Async Function ExecuteCapValuationAsync(ByVal regNo As String, mileage As String) As Task
        ' The service is built from this instance's data object.
        Dim valuationService As IValuationService = CapVehicleValuationService.CreateCapValuationService(_dms)

        ' Execute valuation
        Dim valuation = Await valuationService.GetVehicleValuationAsync(regNo, mileage, Nothing)

        ' A fail reason is shown and nothing is written; otherwise the id, the four valuations via
        ' datamr2 and today's date as dd/MM/yyyy fill values 1 to 6 of field 146.
        If valuation.FailReason IsNot Nothing Then
            DmsMsgbox("Valuation Failed: " & valuation.FailReason, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Valuation Failed")
        Else
            _dms.data("Vehicle", 146, 1) = valuation.CapId
            _dms.datamr2("Vehicle", 146, 2) = valuation.Clean
            _dms.datamr2("Vehicle", 146, 3) = valuation.Average
            _dms.datamr2("Vehicle", 146, 4) = valuation.Below
            _dms.datamr2("Vehicle", 146, 5) = valuation.Retail
            _dms.dataDate("Vehicle", 146, 6) = DateTime.Today.ToString("dd/MM/yyyy")
        End If

    End Function

End Class
