Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DorleVo.Utils
Imports MinoZa.Libraries.MinoZa
Imports DmsObjects
Imports PrideRel
Imports Navigator.Common
Imports Navigator.Core.Common.Config
Imports Navigator.Core.Common.Extensions
Imports Navigator.Core.Common.Logging
Imports DorleVo

Partial Public Class VehicleExtendedInformationControl
    Inherits System.Windows.Forms.UserControl
    Implements DorleVo.IDmsControl

    ''' <summary>
    ''' Loads the extended details for the current VehicleId. Any exception is logged and not
    ''' rethrown, so the task still completes, with whatever data was loaded before the failure.
    ''' </summary>
    Private Async Function GetExtendedInformationAsync() As Task
        Try
            Me._logger.LogEntry($"Reading extended info for vehicle {Me.VehicleId}", ApplicationLogLevel.Trace)
            ' The request goes in ExtendedInfoPars: "R" in value 1 and the vehicle id in value 2.
            ' Both must be set before the call, because the whole record is passed.
            Me._dms.Data("ExtendedInfoPars", 1, 1) = "R"
            Me._dms.Data("ExtendedInfoPars", 1, 2) = Me.VehicleId
            ' Return record with all the information needed for populating extended info

            ' Index Layout:

            ' [0,0] = Data return type... 1 = Complete Return of all fields, 2 = Only Result Status
            ' [0,1] = Extended Info Field

            ' [1,0]   VEHICLE_NO
            ' [1,1]   COUNTRY_SOLD_TO_ID
            ' [1,2]   *** RESERVED return field ONLY not to be sent
            ' [1,3]   *** RESERVED - To store original registration date
            ' [1,4]   ORIG_REG_DATE
            ' [1,5]   CLV_REG_DATE
            ' [1,6]   ***RESERVED - To store long description date
            ' [1,7]   ***RESERVED - To store the PO Registration No 
            ' [1,8]   VARIANT
            ' [1,9]   MODEL_DETAIL
            ' [1,10]  FUEL_TYPE_ID
            ' [1,11]  MIS_CODE_1
            ' [1,12]  MIS_CODE_2
            ' [1,13]  MIS_CODE_3
            ' [1,14]  MIS_CODE_4
            ' [1,15]  MIS_CODE_5
            ' [1,16]  MIS_CODE_6
            ' [1,17]  MIS_CODE_7
            ' [1,18]  MIS_CODE_8
            ' [1,19]  MIS_CODE_9
            ' [1,20]  MIS_CODE_10
            ' [1,21]  SPARE_KEY
            ' [1,22]  V5_DETAILS_HELD_BY_ID
            ' [1,23]  V5_DETAILS_HELD_BY
            ' [1,24]  V5_ISSUE_DATE
            ' [1,25]  REG_DETAILS_SPLIT_ID
            ' [1,26]  REG_DETAILS_SPLIT
            ' [1,27]  VAT_ON_NEW_PRICE
            ' [1,28]  COMPANY_CAR
            ' [1,29]  DEDUCTED_FROM_LIST
            ' [1,30]  EXTENDED_COLOUR
            ' [1,31]  CAP_NUMBER
            ' [1,32]  CAP_VERSION
            ' [1,33]  DISPLACEMENT
            ' [1,34]  NUMBER_OF_CYLINDERS
            ' [1,35]  NUMBER_OF_VALVES
            ' [1,36]  MAX_POWER_BHP
            ' [1,37]  MAX_POWER_RPM
            ' [1,38]  MAX_TORQUE_NM
            ' [1,39]  MAX_TORQUE_RPM
            ' [1,40]  FUEL_INJECTION_TYPE
            ' [1,41]  ENGINE_TURBO
            ' [1,42]  TRANSMISSION_TYPE
            ' [1,43]  GEARBOX_TYPE
            ' [1,44]  MANUFACTURED_AREA
            ' [1,45]  BUILD_COUNTRY
            ' [1,46]  POWER_TO_WEIGHT_RATIO
            ' [1,47]  PAINT_METAL_FLAG
            ' [1,48]  WHEEL_SIZE
            ' [1,49]  RIM
            ' [1,50]  PCP_MILEAGE
            ' [1,51]  ORIGINAL_COUNTRY
            ' [1,52]  HUT_APPROVED_CATEGORY
            ' [1,53]  TIME_TO_62_MPH
            ' [1,54]  D2D2_DESCRIPTION
            ' [1,55]  SERIES_ID
            ' [1,56]  SERIES_DESCRIPTION
            ' [1,57]  BODY_STYLE_CAP
            ' [1,58]  MODEL_CODE (This will be the CAP Model Id)
            ' [1,59]  ECO_LABEL
            ' [1,60]  NEW_CAR_IND
            ' [1,61]  ENGINECODE
            ' [1,62]  MODEL_DESCRIPTION
            ' [1,63]  PROPULSION_ID
            ' [1,64]  MODEL_YEAR
            ' [1,65]  PREVIOUS_KEEPERS
            ' [1,66]  MODEL_REFERENCE_CODE
            ' [1,67]  VEHICLE_FUEL_ID
            ' [1,68]  DERIVATIVE_ID
            ' [1,69]  LOADED_FROM_HPI
            ' [1,70]  VINCHECKPALPROHT
            ' [1,71]  OMVGROUP
            ' [1,72]  VedsCode
            ' [1,73]  MaximumPermittedWeight
            ' [1,74]  ContinentOfManufacture
            ' [1,75]  KerbWeight_Value
            ' [1,76]  KerbWeightMin_Value
            ' [1,77]  KerbWeightMax_Value
            ' [1,78]  NedcCo2_Value
            ' [1,79]  NedcCo2_Unit
            ' [1,80]  MaxPermittedTrailerWeightBraked_Value
            ' [1,81]  FuelEconomyCombined_Value
            ' [1,82]  FuelEconomyUrban_Value
            ' [1,83]  FuelEconomyExtraUrban_Value
            ' [1,84]  AdditionalNotes
            ' [1,85] = CODATDEALERCODE

            Me._dms.Record("ExtendedInfo") = Await Me._dms.CallProgAsync("WIN.VEHICLE.POPULATE.EXTENDED.INFO", Me._dms.Record("ExtendedInfoPars"))

            ' This overwrites the numeric drive-type code with display text in place. Codes other
            ' than "1" to "3", including empty, become an empty string. A second pass over the
            ' same record would therefore blank the text.
            Select Case Me._dms.Data("ExtendedInfoPars", 54, 0)
                Case "1" : Me._dms.Data("ExtendedInfoPars", 54, 0) = "Front Wheel Drive"
                Case "2" : Me._dms.Data("ExtendedInfoPars", 54, 0) = "Rear Wheel Drive"
                Case "3" : Me._dms.Data("ExtendedInfoPars", 54, 0) = "Four Wheel Drive"
                Case Else : Me._dms.Data("ExtendedInfoPars", 54, 0) = String.Empty
            End Select
        Catch ex As Exception
            ' Only the exception message is logged, not the stack trace.
            Me._logger.LogEntry($"Error reading extended information - {ex.Message}", ApplicationLogLevel.Error)
        End Try

    End Function

    ''' <summary>
    ''' Event handlers must be Subs, so this is Async Sub. Anything thrown by GetCapCodeFromCapId is
    ''' not caught here.
    ''' </summary>
    Private Async Sub BtnBuildCapCodeFromCapId_Click(sender As Object, e As EventArgs) Handles BtnBuildCapCodeFromCapId.Click
        Await GetCapCodeFromCapId()
    End Sub

    ''' <summary>
    ''' The guide id comes from ExtendedInfo field 30. The looked-up code is written to the vehicle
    ''' record and to ExtendedInfo field 31, then saved. On failure nothing is changed and the
    ''' service message is shown.
    ''' </summary>
    Private Async Function GetCapCodeFromCapId() As Task
        Dim operationResult As OperationResult = Await Me._capService.GetVehicleCapCodeFromCapId(Me.GetCapVehicleType(Me.VehicleType), Me._dms.Data("ExtendedInfo", 30, 0))
        If operationResult.Success Then
            ' Both copies are set before the save, so the vehicle record and the extended info
            ' hold the same code.
            Me._dms.Data("Vehicle", 222, 7) = CStr(operationResult.Data)
            Me._dms.Data("ExtendedInfo", 31, 0) = CStr(operationResult.Data)
            Me.WriteExtendedInformation()
        Else
            XtraMessageBox.Show($"Error while getting CAP id from CAP!{vbNewLine}{operationResult.Message}", "Oh no!", MessageBoxButtons.OK)
        End If
    End Function

End Class
