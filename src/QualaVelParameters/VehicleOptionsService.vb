' Edits a vehicle model's data through a shared clsDmsData session. The constructor creates
' working records (modelcode, Model2, Reprice, Rfl, Temp), runs a model-code program and loads the
' Model record for edit. Later calls fill or change fields on named records and write them back.
' Colour, trim and factory-option edits need their record created first by the matching
' Get...Record method. The Add and Update methods that return an OperationResult check through
' ValidateDms that the dms is set and the record exists before touching it. Add methods append at
' the position after the current count, while Update methods overwrite the position the caller
' passes.
Imports Navigator.Common
Imports DorleVo.clsDmsData

Public Class VehicleOptionsService

    ''' <summary>
    ''' Session that holds every named record this class reads and writes; it is Nothing only when
    ''' the parameterless constructor is used.
    ''' </summary>
    Private WithEvents _dms As DorleVo.clsDmsData
    ''' <summary>
    ''' Key of the Model record in VEHICLE.MODELS; it is also copied into the modelcode, Model2 and
    ''' Temp records.
    ''' </summary>
    Private _modelCode As String

    ''' <summary>
    ''' Leaves _dms unset, so ValidateDms-guarded methods return a "No Dms Initialized" failure
    ''' instead of writing.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Runs all record setup at once, so the dms must be ready and the model code known when the
    ''' service is built.
    ''' </summary>
    Public Sub New(dms As DorleVo.clsDmsData, ByVal modelCode As String)
        _dms = dms
        _modelCode = modelCode
        InitializeVehicleModelData()
    End Sub

    ''' <summary>
    ''' Model2 must hold the code before the program runs on it, and Model must be loaded before
    ''' Temp is filled, because Temp field 2 is built from Model fields 1 to 8 and Temp field 3
    ''' copies Model field 30. Temp field 3 is taken before the defaults below, so when Model field
    ''' 30 is empty Temp gets an empty value while Model field 30 is then set to the model code.
    ''' </summary>
    Private Sub InitializeVehicleModelData()
        _dms.CreateRecordOnly("modelcode")
        _dms.set_data("modelcode", 1, 0, 0, _modelCode)
        _dms.CreateRecordOnly("Model2")
        _dms.CreateRecordOnly("Reprice")
        _dms.CreateRecordOnly("Rfl")
        _dms.set_data("Reprice", 1, 0, 0, "1")
        _dms.set_data("Model2", 1, 0, 0, _modelCode)
        _dms.CallProg("WIN.VEHICLES.CREATE.MODEL.CODE", _dms.get_record("Model2"))
        _dms.createrecord("Model", "VEHICLE.MODELS", _modelCode, ReadAction.ReadForEdit)
        _dms.CreateRecordOnly("Temp")
        _dms.set_data("Temp", 1, 0, 0, _modelCode)
        _dms.set_data("Temp", 2, 0, 0, vehicleDescription)
        _dms.set_data("Temp", 3, 0, 0, _dms.get_data("Model", 30, 0, 0))
        ' Empty fields 17 and 30 get the defaults "1" and the model code, and existing values are
        ' left alone; these changes are only in memory until Model is written.
        If _dms.get_data("Model", 17, 0, 0) = "" Then
            _dms.set_data("Model", 17, 0, 0, "1")
        End If
        If _dms.get_data("Model", 30, 0, 0) = "" Then
            _dms.set_data("Model", 30, 0, 0, _modelCode)
        End If

    End Sub

    ''' <summary>
    ''' Joins Model fields 1 to 8 with single spaces and keeps empty fields, so fields 1 = "A" and 2
    ''' = "B" with the rest empty give "A B" followed by six spaces.
    ''' </summary>
    Private Function vehicleDescription() As String
        Return _dms.get_data("Model", 1, 0, 0) & " " & _dms.get_data("Model", 2, 0, 0) & " " & _dms.get_data("Model", 3, 0, 0) & " " & _dms.get_data("Model", 4, 0, 0) & " " & _dms.get_data("Model", 5, 0, 0) & " " & _dms.get_data("Model", 6, 0, 0) & " " & _dms.get_data("Model", 7, 0, 0) & " " & _dms.get_data("Model", 8, 0, 0)
    End Function

    ''' <summary>
    ''' Writes Model only after validation, then passes the modelcode record, which setup filled
    ''' with the model code, to the index program. A failed check returns ValidateDms's result
    ''' unchanged and writes nothing.
    ''' </summary>
    Public Function SaveModel() As OperationResult
        Dim result As New OperationResult With {.Success = True}
        Dim dmsValid As OperationResult = ValidateDms("Model")

        If Not dmsValid.Success Then
            Return dmsValid
        End If

        _dms.WriteRecord("Model")
        _dms.CallProg("WIN.VEHICLE.INDEX.MODEL", _dms.get_record("modelcode"))
        Return result
    End Function

    ''' <summary>
    ''' Stores the picked licence line in Model field 57 without writing it; the value is saved only
    ''' when a later call writes Model.
    ''' </summary>
    Public Function UpdateRfl(selectedLine As Integer) As OperationResult
        Dim result As New OperationResult With {.Success = True}
        Dim dmsValid As OperationResult = ValidateDms("Model")

        If Not dmsValid.Success Then
            Return dmsValid
        End If

        _dms.set_data("Model", 57, 0, 0, CStr(selectedLine))
        Return result
    End Function

    ''' <summary>
    ''' Returns Success False with a message when the dms is Nothing or the named record is reported
    ''' absent, for example "Colours Does not exist"; otherwise it returns Success True.
    ''' </summary>
    Private Function ValidateDms(recordName As String) As OperationResult
        Dim result As New OperationResult

        If _dms Is Nothing Then
            result.Success = False
            result.Message = "No Dms Initialized"
            Return result
        End If
        If _dms.RecordExists(recordName) = False Then
            result.Success = False
            result.Message = recordName + " Does not exist"
            Return result
        End If

        result.Success = True
        Return result
    End Function

    ''' <summary>
    ''' Does nothing when field 57 is empty. Otherwise field 57 is a value position in RFL.PRICES:
    ''' with 57 = "3", Rfl field 1 becomes value 3 of table field 1, a space, then value 3 of table
    ''' field 4.
    ''' </summary>
    Public Sub PopulateRFL()
        If _dms.get_data("Model", 57, 0, 0) <> "" Then
            _dms.createrecord("RflTable", "MODEL.DATA", "RFL.PRICES", ReadAction.ReadForRecordLock)
            _dms.set_data("Rfl", 1, 0, 0, _dms.get_data("RflTable", 1, CInt(_dms.get_datanumeric("Model", 57, 0, 0)), 0) & " " & _dms.get_data("RflTable", 4, CInt(_dms.get_datanumeric("Model", 57, 0, 0)), 0))
        End If
    End Sub

    Public Sub GetColoursRecord()
        ' The key uses the first two dot-separated parts of the model code, so "AB.12.X" reads
        ' "AB.12.COLOURS". A code with no dot makes Split(".")(1) throw IndexOutOfRangeException.
        _dms.createrecord("Colours", "MODEL.DATA", _modelCode.Split(".")(0) & "." & _modelCode.Split(".")(1) & ".COLOURS", ReadAction.ReadForRecordLock)
    End Sub

    ''' <summary>
    ''' Overwrites all four fields at value position rowNo and writes Colours immediately.
    ''' </summary>
    Public Function UpdateColour(colour As VehicleColour, rowNo As Integer) As OperationResult
        Dim result As New OperationResult With {.Success = True}
        Dim dmsValid As OperationResult = ValidateDms("Colours")

        If Not dmsValid.Success Then
            Return dmsValid
        End If

        _dms.set_data("Colours", 1, rowNo, 0, colour.Colour)
        _dms.set_data("Colours", 2, rowNo, 0, colour.Metallic)
        _dms.set_data("Colours", 3, rowNo, 0, colour.PrimeColour)
        _dms.set_data("Colours", 4, rowNo, 0, colour.Code)
        _dms.WriteRecord("Colours")

        Return result
    End Function

    Public Function AddColour(colour As VehicleColour) As OperationResult
        Dim result As New OperationResult With {.Success = True}
        Dim dmsValid As OperationResult = ValidateDms("Colours")

        If Not dmsValid.Success Then
            Return dmsValid
        End If

        ' Appends after the last entry: with 3 colours counted, the new one goes to position 4,
        ' and all four fields share that position.
        Dim newIndex = _dms.get_Dcount("Colours") + 1
        _dms.set_data("Colours", 1, newIndex, 0, colour.Colour)
        _dms.set_data("Colours", 2, newIndex, 0, colour.Metallic)
        _dms.set_data("Colours", 3, newIndex, 0, colour.PrimeColour)
        _dms.set_data("Colours", 4, newIndex, 0, colour.Code)
        _dms.WriteRecord("Colours")

        Return result
    End Function

    Public Sub GetTrimsRecord()
        ' Uses the same two-segment key as colours, so "AB.12.X" reads "AB.12.TRIMS".
        _dms.createrecord("Trims", "MODEL.DATA", _modelCode.Split(".")(0) & "." & _modelCode.Split(".")(1) & ".TRIMS", ReadAction.ReadForRecordLock)
    End Sub

    Public Function AddTrim(trim As VehicleTrim) As OperationResult
        Dim result As New OperationResult With {.Success = True}
        Dim dmsValid As OperationResult = ValidateDms("Trims")

        If Not dmsValid.Success Then
            Return dmsValid
        End If

        ' Trims are appended the same way as colours, with three fields per entry.
        Dim newIndex = _dms.get_Dcount("Trims") + 1
        _dms.set_data("Trims", 1, newIndex, 0, trim.Trim)
        _dms.set_data("Trims", 2, newIndex, 0, trim.Type)
        _dms.set_data("Trims", 3, newIndex, 0, trim.Code)
        _dms.WriteRecord("Trims")

        Return result
    End Function

    Public Function UpdateTrim(trim As VehicleTrim, offSet As Integer) As OperationResult
        Dim result As New OperationResult With {.Success = True}
        Dim dmsValid As OperationResult = ValidateDms("Trims")

        If Not dmsValid.Success Then
            Return dmsValid
        End If

        With trim
            _dms.set_data("Trims", 1, offSet, 0, .Trim)
            _dms.set_data("Trims", 2, offSet, 0, .Type)
            _dms.set_data("Trims", 3, offSet, 0, .Code)
        End With

        _dms.WriteRecord("Trims")

        Return result
    End Function

    Public Sub GetFactoryOptionsRecord()
        ' First reads the options for the full model code, for example "AB.12.X.F.OPTS". If that
        ' record's field 1 is empty, it re-reads Options under the two-segment key "AB.12.F.OPTS".
        _dms.createrecord("Options", "MODEL.DATA", _modelCode & ".F.OPTS", ReadAction.ReadForRecordLock)
        If _dms.get_data("Options", 1, 0, 0) = "" Then
            _dms.createrecord("Options", "MODEL.DATA", _modelCode.Split(".")(0) & "." & _modelCode.Split(".")(1) & ".F.OPTS")
        End If
    End Sub

    Public Function AddFactoryOption(factoryOption As VehicleFactoryOption) As OperationResult
        Dim result As New OperationResult With {.Success = True}
        Dim dmsValid As OperationResult = ValidateDms("Options")

        If Not dmsValid.Success Then
            Return dmsValid
        End If

        With factoryOption
            ' The next position comes from the Options count. Description, code and zero-rated go
            ' through set_data, while retail, discount and cost go through set_datamr2.
            Dim newIndex = _dms.get_Dcount("Options") + 1
            _dms.set_data("Options", 1, newIndex, 0, .Description
                          )
            _dms.set_datamr2("Options", 2, newIndex, 0, .Retail)
            _dms.set_datamr2("Options", 3, newIndex, 0, .Discount)
            _dms.set_datamr2("Options", 4, newIndex, 0, .Cost)
            _dms.set_data("Options", 5, newIndex, 0, .Code)
            _dms.set_data("Options", 6, newIndex, 0, .ZeroRated)
        End With
        _dms.WriteRecord("Options")
        Return result
    End Function

    Public Function UpdateFactoryOption(factoryOption As VehicleFactoryOption, offSet As Integer) As OperationResult
        Dim result As New OperationResult With {.Success = True}
        Dim dmsValid As OperationResult = ValidateDms("Options")

        If Not dmsValid.Success Then
            Return dmsValid
        End If

        With factoryOption
            _dms.set_data("Options", 1, offSet, 0, .Description)
            _dms.set_datamr2("Options", 2, offSet, 0, .Retail)
            _dms.set_datamr2("Options", 3, offSet, 0, .Discount)
            _dms.set_datamr2("Options", 4, offSet, 0, .Cost)
            _dms.set_data("Options", 5, offSet, 0, .Code)
            ' Unlike AddFactoryOption, this method stores the zero-rated flag through
            ' set_datanumeric after a CLng conversion.
            _dms.set_datanumeric("Options", 6, offSet, 0, CLng(.ZeroRated))
        End With
        _dms.WriteRecord("Options")
        Return result
    End Function

    Public Function AddPcpRate(pcpRate As VehiclePcpRate) As OperationResult
        Dim result As New OperationResult With {.Success = True}
        Dim dmsValid As OperationResult = ValidateDms("Model")

        If Not dmsValid.Success Then
            Return dmsValid
        End If

        With pcpRate
            ' Counts only field 58 so that term and residual land at the same position in fields
            ' 58 and 59; with two terms stored, the new pair goes to position 3.
            Dim newIndex = _dms.get_Dcount("Model", 58) + 1
            _dms.set_data("Model", 58, newIndex, 0, .Term)
            _dms.set_data("Model", 59, newIndex, 0, .Residual)
        End With
        _dms.WriteRecord("Model")
        Return result
    End Function

    Public Function UpdatePcpRate(pcpRate As VehiclePcpRate, rowNo As Integer) As OperationResult
        Dim result As New OperationResult With {.Success = True}
        Dim dmsValid As OperationResult = ValidateDms("Model")

        If Not dmsValid.Success Then
            Return dmsValid
        End If

        ' Overwrites the term/residual pair at rowNo and writes Model, which also saves any
        ' pending field 57 or default changes.
        _dms.set_data("Model", 58, rowNo, 0, pcpRate.Term)
        _dms.set_data("Model", 59, rowNo, 0, pcpRate.Residual)
        _dms.WriteRecord("Model")

        Return result
    End Function

End Class
