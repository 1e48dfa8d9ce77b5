''' <summary>
''' Wraps one vehicle record returned as a SolvaTixData object, copying its values into public
''' string fields and flattening them into delimited strings for the clsDmsData layer. The
''' constructor does all the work: it keeps the source object, builds the code list for the
''' requested version, and copies each field. The read-only properties only read those copies. The
''' standard and extended strings join fields in a fixed order, so consumers rely on position. The
''' two code-list properties return the joined codes built at construction.
''' </summary>
Public Class VehicleData
    ''' <summary>
    ''' Holds the EuroTaxGlass codes joined with clsDmsData.VM; it stays empty for any other
    ''' version.
    ''' </summary>
    Private _att76 As String = String.Empty
    ''' <summary>
    ''' Holds the CapNetwork codes joined the same way; it stays empty for any other version.
    ''' </summary>
    Private _att77 As String = String.Empty

    ''' <summary>
    ''' Source object kept from the constructor; the public fields are assigned from it once, so
    ''' later changes to its values are not reflected here.
    ''' </summary>
    Private _cwd As MinoZa.vrm2.QualaVelWebService.SolvaTixData


    ''' <summary>
    ''' Public fields are filled only by the constructor; any left unassigned stay Nothing, which
    ''' the string properties render as empty positions.
    ''' </summary>
    Public VrmCurr As String
    Public CombinedMake As String
    Public CombinedModel As String
    Public EngineCapacity As String
    Public FuelType As String
    Public CombinedTransmission As String
    Public BodyStyle As String
    Public ModelYear As String
    Public CombinedVIN As String
    Public EngineNumber As String
    Public ColourCurrent As String
    Public RegistrationDate As String
    Public CherishedTransferDate As String
    Public StartDateOfCurrentKeeper As String
    Public ScrappingMarker As String
    Public ScrappingDate As String
    Public ScrappedRemovedMarker As String
    Public FuelConsumptionExtraUrbanMPG As String
    Public FuelConsumptionCombinedMPG As String
    Public FuelComsumptionUrbanColdMPG As String
    Public FuelConsumptionExtraUrbanLtr100Km As String
    Public FuelConsumptionCombined As String
    Public FuelConsumptionUrbanColdLtr100Km As String
    Public MaximumSpeedMPH As String
    Public AccelerationTo100KPHSecs As String
    Public ParticulatesGtoKm As String
    Public CO2 As String
    Public GrossWeightKG As String
    Public UnladenWeightForVans As String
    Public PayloadForVans As String
    Public LoadLengthForVans As String
    Public WheelbaseForVans As String
    Public Seats As String
    Public MaximumTechnicallyPermissibleMass As String
    Public TechPermMaxTowableMassOfTrailer_Braked As String
    Public TechPermMaxTowableMassOfTrailer_Unbraked As String
    Public KerbWeightMin As String
    Public NCAPAdult As String
    Public NCAPChild As String
    Public NCAPPedestrian As String
    Public NCAPSafety As String
    Public NCAPOverall As String

    Private Sub WriteDiagnostics(ByVal Msg As String)
    End Sub

    ''' <summary>
    ''' CWVer picks which code list, if any, is built. Any exception, such as one from a Nothing
    ''' DataIn or code array, is caught and its message passed to WriteDiagnostics. Every field not
    ''' yet assigned is left at Nothing, and a code list is left as far as it got.
    ''' </summary>
    Public Sub New(ByVal DataIn As vrm2.QualaVelWebService.SolvaTixData, ByVal CWVer As vrm2.QualaVelWebService.SolvaTixVersions)
        Try
            _cwd = DataIn
            If CWVer = vrm2.QualaVelWebService.SolvaTixVersions.CapNetwork Then
                Dim CapNetwork() As String = DataIn.CapNetworkCodes
                ' The separator is added only before the second and later codes: {"A1","B2"} gives
                ' "A1" & VM & "B2", with no leading or trailing separator. An empty array leaves
                ' the list empty.
                For Each Code As String In CapNetwork
                    If _att77.Length > 0 Then _att77 &= DorleVo.clsDmsData.VM
                    _att77 &= Code
                Next
            Else
                _att77 = String.Empty
            End If
            ' Same joining rule, applied to the glass codes only for the EuroTaxGlass version.
            If CWVer = vrm2.QualaVelWebService.SolvaTixVersions.EuroTaxGlass Then
                Dim GlassCodes() As String = DataIn.ETGlassCodes
                For Each Code As String In GlassCodes
                    If _att76.Length > 0 Then _att76 &= DorleVo.clsDmsData.VM
                    _att76 &= Code
                Next
            Else
                _att76 = String.Empty
            End If
            ' Runs after the code lists, so an exception while building them skips this whole
            ' copy.
            With _cwd
                VrmCurr = .VrmCurr
                CombinedMake = .CombinedMake
                CombinedModel = .CombinedModel
                EngineCapacity = .EngineCapacity
                FuelType = .FuelType
                CombinedTransmission = .CombinedTransmission
                BodyStyle = .BodyStyle
                ModelYear = .ModelYear
                CombinedVIN = .CombinedVIN
                EngineNumber = .EngineNumber
                ColourCurrent = .ColourCurrent
                RegistrationDate = .RegistrationDate
                CherishedTransferDate = .CherishedTransferDate
                StartDateOfCurrentKeeper = .StartDateOfCurrentKeeper
                ScrappingMarker = .ScrappingMarker
                ScrappingDate = .ScrappingDate
                ScrappedRemovedMarker = .ScrappedRemovedMarker
                FuelConsumptionExtraUrbanMPG = .FuelConsumptionExtraUrbanMPG
                FuelConsumptionCombinedMPG = .FuelConsumptionCombinedMPG
                FuelComsumptionUrbanColdMPG = .FuelComsumptionUrbanColdMPG
                FuelConsumptionExtraUrbanLtr100Km = .FuelConsumptionExtraUrbanLtr100Km
                FuelConsumptionCombined = .FuelConsumptionCombined
                FuelConsumptionUrbanColdLtr100Km = .FuelConsumptionUrbanColdLtr100Km
                MaximumSpeedMPH = .MaximumSpeedMPH
                AccelerationTo100KPHSecs = .AccelerationTo100KPHSecs
                ParticulatesGtoKm = .ParticulatesGtoKm
                CO2 = .CO2
                GrossWeightKG = .GrossWeightKG
                UnladenWeightForVans = .UnladenWeightForVans
                PayloadForVans = .PayloadForVans
                LoadLengthForVans = .LoadLengthForVans
                WheelbaseForVans = .WheelbaseForVans
                Seats = .Seats
                MaximumTechnicallyPermissibleMass = .MaximumTechnicallyPermissibleMass
                TechPermMaxTowableMassOfTrailer_Braked = .TechPermMaxTowableMassOfTrailer_Braked
                TechPermMaxTowableMassOfTrailer_Unbraked = .TechPermMaxTowableMassOfTrailer_Unbraked
                KerbWeightMin = .KerbWeightMin
                NCAPAdult = .NCAPAdult
                NCAPChild = .NCAPChild
                NCAPPedestrian = .NCAPPedestrian
                NCAPSafety = .NCAPSafety
                NCAPOverall = .NCAPOverall
            End With
        Catch ex As Exception
            WriteDiagnostics("MinoZa.ExtendedVehicleDetails.New - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Joins twelve identifying fields in a fixed order, each followed by clsDmsData.AM, so the
    ''' result ends with a separator. RegistrationDate comes before ColourCurrent here, unlike the
    ''' field order. Reordering or adding a field shifts every later position for consumers. Nothing
    ''' fields concatenate as empty strings.
    ''' </summary>
    Public ReadOnly Property SolvaTixStandardStringVal() As String
        Get
            Try
                Dim sRet As New System.Text.StringBuilder
                Dim Sep As String = DorleVo.clsDmsData.AM
                sRet.Append(VrmCurr & Sep)
                sRet.Append(CombinedMake & Sep)
                sRet.Append(CombinedModel & Sep)
                sRet.Append(EngineCapacity & Sep)
                sRet.Append(FuelType & Sep)
                sRet.Append(CombinedTransmission & Sep)
                sRet.Append(BodyStyle & Sep)
                sRet.Append(ModelYear & Sep)
                sRet.Append(CombinedVIN & Sep)
                sRet.Append(EngineNumber & Sep)
                sRet.Append(RegistrationDate & Sep)
                sRet.Append(ColourCurrent & Sep)
                Return sRet.ToString
            Catch ex As Exception
                WriteDiagnostics("MinoZa.ExtendedVehicleDetails.SolvaTixStandardStringVal - Error: " & ex.Message)
                ' Nothing, not an empty string, signals the failure to callers.
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Joins thirty further fields with clsDmsData.VM, a different separator from the standard
    ''' string. The separator goes only between values, so nothing follows NCAPOverall; with every
    ''' field empty the result is 29 separators.
    ''' </summary>
    Public ReadOnly Property SolvaTixExtendedStringVal() As String
        Get
            Try
                Dim sRet As New System.Text.StringBuilder
                Dim Sep As String = DorleVo.clsDmsData.VM
                sRet.Append(CherishedTransferDate & Sep)
                sRet.Append(StartDateOfCurrentKeeper & Sep)
                sRet.Append(ScrappingMarker & Sep)
                sRet.Append(ScrappingDate & Sep)
                sRet.Append(ScrappedRemovedMarker & Sep)
                sRet.Append(FuelConsumptionExtraUrbanMPG & Sep)
                sRet.Append(FuelConsumptionCombinedMPG & Sep)
                sRet.Append(FuelComsumptionUrbanColdMPG & Sep)
                sRet.Append(FuelConsumptionExtraUrbanLtr100Km & Sep)
                sRet.Append(FuelConsumptionCombined & Sep)
                sRet.Append(FuelConsumptionUrbanColdLtr100Km & Sep)
                sRet.Append(MaximumSpeedMPH & Sep)
                sRet.Append(AccelerationTo100KPHSecs & Sep)
                sRet.Append(ParticulatesGtoKm & Sep)
                sRet.Append(CO2 & Sep)
                sRet.Append(GrossWeightKG & Sep)
                sRet.Append(UnladenWeightForVans & Sep)
                sRet.Append(PayloadForVans & Sep)
                sRet.Append(LoadLengthForVans & Sep)
                sRet.Append(WheelbaseForVans & Sep)
                sRet.Append(Seats & Sep)
                sRet.Append(MaximumTechnicallyPermissibleMass & Sep)
                sRet.Append(TechPermMaxTowableMassOfTrailer_Braked & Sep)
                sRet.Append(TechPermMaxTowableMassOfTrailer_Unbraked & Sep)
                sRet.Append(KerbWeightMin & Sep)
                sRet.Append(NCAPAdult & Sep)
                sRet.Append(NCAPChild & Sep)
                sRet.Append(NCAPPedestrian & Sep)
                sRet.Append(NCAPSafety & Sep)
                sRet.Append(NCAPOverall)
                Return sRet.ToString
            Catch ex As Exception
                WriteDiagnostics("MinoZa.ExtendedVehicleDetails.SolvaTixExtendedStringVal - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Returns the glass code list built by the constructor; it is empty unless the version was
    ''' EuroTaxGlass and codes arrived.
    ''' </summary>
    Public ReadOnly Property GlassCodesStringVal() As String
        Get
            Return _att76
        End Get
    End Property

    ''' <summary>
    ''' Returns the CapNetwork code list; it is empty for any other version.
    ''' </summary>
    Public ReadOnly Property CapCodesStringVal() As String
        Get
            Return _att77
        End Get
    End Property

End Class
