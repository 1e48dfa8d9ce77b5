' Holds one part-exchange vehicle record as eighteen string fields and converts it to and from a
' single SVM-delimited string. A record is loaded in one of two ways. The string constructor and
' SetRecordValue split on SVM and copy each piece by one-based position through AssignField.
' Alternatively, the four-argument constructor, SetField and the individual Set methods build it
' up piece by piece. pxRecordString writes the fields back in the same order, so the PxFields
' numbers, the AssignField positions and the join order must stay in step, while the HPI data and
' the VehicleIdentity object are kept alongside but never enter the delimited string.
Imports TalvoTia.TalvoTia
Imports DorleVo.clsDmsData
Imports MinoZa

Public Class JalriToEnqAdditionalPX

#Region "Private Members"

    ''' <summary>
    ''' Every string field starts empty, so a position that parsing never reaches reads back as an
    ''' empty string rather than Nothing.
    ''' </summary>
    Private _type As String = String.Empty
    Private _makemodel As String = String.Empty
    Private _regdate As String = String.Empty
    Private _mileage As String = String.Empty
    Private _motexp As String = String.Empty
    Private _colour As String = String.Empty
    Private _vatstatus As String = String.Empty
    Private _reconcost As String = String.Empty
    Private _tradeprice As String = String.Empty
    Private _custprice As String = String.Empty
    Private _settfinco As String = String.Empty
    Private _settval As String = String.Empty
    Private _settagreementno As String = String.Empty
    Private _regno As String = String.Empty
    Private _underwrnotes As String = String.Empty
    Private _appraisalid As String = String.Empty
    ''' <summary>
    ''' Split pieces of the last string parsed, with index 0 holding position 1; stays Nothing when
    ''' the four-argument constructor is used.
    ''' </summary>
    Private _rawdata() As String
    ''' <summary>
    ''' Assigned only through SetVehicleData and Nothing until then; it is neither parsed from nor
    ''' written to the delimited string.
    ''' </summary>
    Private _vehicleData As MinoZa.VehicleIdentity
    Private _hpi As PrideRel.DynamicArray
    Private _vin As String = String.Empty
    Private _engineNo As String = String.Empty

#End Region

#Region "Methods"

    Private Sub WriteDiagnostics(ex As String)
    End Sub

    ''' <summary>
    ''' Stored and returned as assigned; parsing and pxRecordString never touch it.
    ''' </summary>
    Public Property HpiData() As PrideRel.DynamicArray
        Get
            Return _hpi
        End Get
        Set(ByVal value As PrideRel.DynamicArray)
            _hpi = value
        End Set
    End Property

    ''' <summary>
    ''' Reloads the object with the same position mapping as the string constructor, but fields
    ''' beyond the end of the new input keep their earlier values instead of being cleared: loading
    ''' a three-piece string over a full record replaces only type, make/model and registration
    ''' date.
    ''' </summary>
    Public Sub SetRecordValue(ByVal Value As String)
        Try
            ' A Nothing Value throws here, before any field changes, and is caught below, so the
            ' object keeps its previous contents.
            _rawdata = Value.Split(SVM)
            AssignField(_type, 1)
            AssignField(_makemodel, 2)
            AssignField(_regdate, 3)
            AssignField(_mileage, 4)
            AssignField(_motexp, 5)
            AssignField(_colour, 6)
            AssignField(_vatstatus, 7)
            AssignField(_reconcost, 8)
            AssignField(_tradeprice, 9)
            AssignField(_custprice, 10)
            AssignField(_settfinco, 11)
            AssignField(_settval, 12)
            AssignField(_settagreementno, 13)
            AssignField(_regno, 14)
            AssignField(_underwrnotes, 15)
            AssignField(_appraisalid, 16)
            AssignField(_vin, 17)
            AssignField(_engineNo, 18)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToEnqAdditionalPX.SetRecordValue - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the record from a delimited string, matching pieces to fields purely by position, so
    ''' a missing or extra delimiter early in the string shifts every later field by one.
    ''' </summary>
    Public Sub New(ByVal DataString As String)
        Try
            _rawdata = DataString.Split(SVM)
            AssignField(_type, 1)
            AssignField(_makemodel, 2)
            AssignField(_regdate, 3)
            AssignField(_mileage, 4)
            AssignField(_motexp, 5)
            AssignField(_colour, 6)
            AssignField(_vatstatus, 7)
            AssignField(_reconcost, 8)
            AssignField(_tradeprice, 9)
            AssignField(_custprice, 10)
            AssignField(_settfinco, 11)
            AssignField(_settval, 12)
            AssignField(_settagreementno, 13)
            AssignField(_regno, 14)
            AssignField(_underwrnotes, 15)
            AssignField(_appraisalid, 16)
            ' On a fresh object a sixteen-piece string leaves VIN and engine number empty, because
            ' AssignField skips positions past the end of the input.
            AssignField(_vin, 17)
            AssignField(_engineNo, 18)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToEnqAdditionalPX.New - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a partial record from four known values; every other field stays empty and _rawdata
    ''' stays Nothing.
    ''' </summary>
    Public Sub New(ByVal VehicleReg As String, ByVal VehicleMakeModel As String, ByVal RegDate As String, ByVal Colour As String)
        Try
            _regno = VehicleReg
            _makemodel = VehicleMakeModel
            _regdate = RegDate
            _colour = Colour


        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToEnqAdditionalPX.New - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Properties"


    ''' <summary>
    ''' The numbers are the one-based positions used by AssignField and the order of pxRecordString,
    ''' so changing one means changing all three.
    ''' </summary>
    Public Enum PxFields
        VehicleType = 1
        MakeModel = 2
        RegDate = 3
        Mileage = 4
        MotExpiry = 5
        Colour = 6
        VatStatus = 7
        ReconCost = 8
        TradePriceSiv = 9
        CustomerPrice = 10
        SettlementFinanceCo = 11
        SettlementValue = 12
        SettlementAgreementNo = 13
        RegistrationNumber = 14
        UnderwrittenNotes = 15
        FullAppraisalNumber = 16
        VIN = 17
        EngineNo = 18
    End Enum

    ''' <summary>
    ''' Sets one field by its PxFields number, with cases only for positions 1 to 16; a VIN or
    ''' EngineNo value, or any number outside the enum, matches no case and changes nothing, so
    ''' those two fields are set through SetVIN and SetEngineNo.
    ''' </summary>
    Public Sub SetField(Field As PxFields, Value As String)
        Try
            Select Case Field
                Case PxFields.VehicleType
                    _type = Value
                Case PxFields.MakeModel
                    _makemodel = Value
                Case PxFields.RegDate
                    _regdate = Value
                Case PxFields.Mileage
                    _mileage = Value
                Case PxFields.MotExpiry
                    _motexp = Value
                Case PxFields.Colour
                    _colour = Value
                Case PxFields.VatStatus
                    _vatstatus = Value
                Case PxFields.ReconCost
                    _reconcost = Value
                Case PxFields.TradePriceSiv
                    _tradeprice = Value
                Case PxFields.CustomerPrice
                    _custprice = Value
                Case PxFields.SettlementFinanceCo
                    _settfinco = Value
                Case PxFields.SettlementValue
                    _settval = Value
                Case PxFields.SettlementAgreementNo
                    _settagreementno = Value
                Case PxFields.RegistrationNumber
                    _regno = Value
                Case PxFields.UnderwrittenNotes
                    _underwrnotes = Value
                Case PxFields.FullAppraisalNumber
                    _appraisalid = Value
            End Select
        Catch ex As Exception
            WriteDiagnostics("JalriTo.JalriToEnqAdditionalPX.SetField - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Joins all eighteen fields in PxFields order, always with seventeen delimiters even when
    ''' fields are empty, so feeding the result to the string constructor or SetRecordValue restores
    ''' the same values as long as no field itself contains SVM.
    ''' </summary>
    Public ReadOnly Property pxRecordString() As String
        Get
            Dim delimit As String = SVM
            pxRecordString = _type & delimit & _makemodel & delimit & _regdate & delimit & _mileage & delimit &
                             _motexp & delimit & _colour & delimit & _vatstatus & delimit & _reconcost & delimit &
                             _tradeprice & delimit & _custprice & delimit & _settfinco & delimit & _settval & delimit &
                             _settagreementno & delimit & _regno & delimit & _underwrnotes & delimit & _appraisalid & delimit & _vin & delimit & _engineNo
        End Get
    End Property

    Public ReadOnly Property UnderwrittenNotesArray() As String()
        Get
            ' Splits on tilde; empty notes give a one-element array holding an empty string, not
            ' an empty array.
            Return _underwrnotes.Split("~")
        End Get
    End Property

    Public ReadOnly Property vehicleType() As String
        Get
            Return _type
        End Get
    End Property
    Public ReadOnly Property MakeModel() As String
        Get
            Return _makemodel
        End Get
    End Property
    Public ReadOnly Property regDate() As String
        Get
            Return _regdate
        End Get
    End Property
    Public ReadOnly Property vehicleMileage() As String
        Get
            Return _mileage
        End Get
    End Property
    Public ReadOnly Property motExpires() As String
        Get
            Return _motexp
        End Get
    End Property
    Public ReadOnly Property vehicleColour() As String
        Get
            Return _colour
        End Get
    End Property
    Public ReadOnly Property vatStatus() As String
        Get
            Return _vatstatus
        End Get
    End Property
    Public ReadOnly Property reconCost() As String
        Get
            Return _reconcost
        End Get
    End Property
    Public ReadOnly Property tradePrice() As String
        Get
            Return _tradeprice
        End Get
    End Property
    Public ReadOnly Property customerPrice() As String
        Get
            Return _custprice
        End Get
    End Property
    Public ReadOnly Property settlementFinanceCo() As String
        Get
            Return _settfinco
        End Get
    End Property
    Public ReadOnly Property settlementValue() As String
        Get
            Return _settval
        End Get
    End Property
    Public ReadOnly Property settlementAgreementNo() As String
        Get
            Return _settagreementno
        End Get
    End Property
    Public ReadOnly Property vehicleRegNo() As String
        Get
            Return _regno
        End Get
    End Property
    Public ReadOnly Property underwrittenNotes() As String
        Get
            Return _underwrnotes
        End Get
    End Property
    Public ReadOnly Property appraisalNumber() As String
        Get
            Return _appraisalid
        End Get
    End Property
    Public ReadOnly Property VIN() As String
        Get
            Return _vin
        End Get
    End Property
    Public ReadOnly Property engineNo() As String
        Get
            Return _engineNo
        End Get
    End Property
    Public ReadOnly Property vehicleData() As VehicleIdentity
        Get
            Return _vehicleData
        End Get
    End Property
    ''' <summary>
    ''' Copies the piece at one-based position attno into the ByRef field, so position 1 reads
    ''' _rawdata(0) and position 18 reads _rawdata(17). An index past the end of the input throws
    ''' and is swallowed, leaving the field with whatever it held before.
    ''' </summary>
    Private Sub AssignField(ByRef privateField As String, ByVal attno As Integer)
        Try
            privateField = _rawdata(attno - 1)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' These setters assign the value as given, with no splitting or trimming, and it then appears
    ''' in pxRecordString at its PxFields position.
    ''' </summary>
    Public Sub SetVehicleType(Value As String)
        _type = Value
    End Sub

    Public Sub SetMakeModel(Value As String)
        _makemodel = Value
    End Sub

    Public Sub SetRegDate(Value As String)
        _regdate = Value
    End Sub

    Public Sub SetMileage(Value As String)
        _mileage = Value
    End Sub

    Public Sub SetMOTExpiry(Value As String)
        _motexp = Value
    End Sub

    Public Sub SetColour(Value As String)
        _colour = Value
    End Sub

    Public Sub SetVATStatus(Value As String)
        _vatstatus = Value
    End Sub

    Public Sub SetReconCost(Value As String)
        _reconcost = Value
    End Sub

    Public Sub SetTradePrice(Value As String)
        _tradeprice = Value
    End Sub

    Public Sub SetCustPrice(Value As String)
        _custprice = Value
    End Sub

    Public Sub SetSettlementFinanceCompany(Value As String)
        _settfinco = Value
    End Sub

    Public Sub SetSettlementValue(Value As String)
        _settval = Value
    End Sub

    Public Sub SetFinanceSettlemetAgreeNo(Value As String)
        _settagreementno = Value
    End Sub

    Public Sub SetRegNumber(Value As String)
        _regno = Value
    End Sub

    Public Sub SetUnderWritingNotes(Value As String)
        _underwrnotes = Value
    End Sub

    Public Sub SetAppraisalID(Value As String)
        _appraisalid = Value
    End Sub

    Public Sub SetVehicleData(Value As VehicleIdentity)
        _vehicleData = Value
    End Sub

    Public Sub SetVIN(Value As String)
        _vin = Value
    End Sub

    Public Sub SetEngineNo(Value As String)
        _engineNo = Value
    End Sub

#End Region
End Class
