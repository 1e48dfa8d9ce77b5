' Links a DMS record named "AutoTraderData" with an AutoTrader stock-management API client.
' Vehicle data and adverts fetched from the API are written into numbered attributes of that
' record. BuildVehicleAdvert and its helpers read those attributes back out to build request
' payloads. The constructor reads branch settings and creates the record, and StockId must be set
' before any call that loads the record or reads image files. The flags ImageListChanged and
' FeatureListChanged are set while pictures and features are edited, and they decide which payload
' sections are sent. Helper methods turn stored values into DataView reports for display.
Imports EvlaTo
Imports DorleVo
Imports DmsObjects
Imports PrideRel
Imports Navigator.Core.Common.Extensions
Imports Navigator.Core.Common.Helpers
Imports Navigator.Packages.Authentication.Jwt
Imports Plugins.Master.AutoTrader.API


Public Class AutoTraderAPI

#Region "Data members"

    ''' <summary>
    ''' API client created in GetAutoTraderSettings. Every remote call (vehicle lookup, image
    ''' upload, advert create, patch and search) goes through this one instance.
    ''' </summary>
    Private _atStockManagement As Plugins.Master.AutoTrader.API.StockManagementApi
    ''' <summary>
    ''' Read from settings attribute 1 at the value position given by the branch number. It is sent
    ''' as the advertiser on new adverts, scopes "my adverts" searches, and is used to leave this
    ''' dealer's own adverts out of the similar-vehicles report.
    ''' </summary>
    Private _advertiserId As String
    ''' <summary>
    ''' Value position used to choose this branch's advertiser id from the settings record. The
    ''' constructor takes it as a String and assigns it to this Integer field.
    ''' </summary>
    Private ReadOnly _branchNo As Integer
    ''' <summary>
    ''' Shared DMS data object that holds every named record this class reads and writes, including
    ''' "settings", "AutoTraderData", "vrmRecord" and the search records.
    ''' </summary>
    Private ReadOnly _dms As clsDmsData
    ''' <summary>
    ''' Record name that the payload builders read from. It is assigned only in BuildVehicleAdvert,
    ''' so BuildVehicle, BuildAdverts, BuildMedia and the other builders that use it must run
    ''' through that method.
    ''' </summary>
    Private _recordName As String
#End Region

#Region "Properties"
    ''' <summary>
    ''' Set from the API response by GetBaseVehicleData, GetVehicleDataWithStandardFeatures and
    ''' GetVehicleDataWithMotTests.
    ''' </summary>
    Public Property IsCallSuccessful As Boolean
    Public Property VehicleOwnership As String
    Public Property AdvertLocation As String
    ''' <summary>
    ''' Set by AddUpgradedFeature. BuildFeatures sends features only while this is True, and
    ''' PostVehicleAdvert treats it as a sign of local changes.
    ''' </summary>
    Public Property FeatureListChanged As Boolean
    ''' <summary>
    ''' Set by RemovePicture, MovePictureOrder and PostVehicleImages, and by BuildMedia when a
    ''' picture has an empty third subvalue. BuildMedia sends the image list only while this is
    ''' True.
    ''' </summary>
    Public Property ImageListChanged As Boolean
    ''' <summary>
    ''' DMS stock number of the current vehicle. The part before the first "." is the prefix of the
    ''' image file names. It is assigned by VehicleExistInNavigator, CreateVehicleStock and
    ''' SyncAutoTraderData, or directly by callers.
    ''' </summary>
    Public Property StockId As String
#End Region

#Region "Constructors"
    ''' <summary>
    ''' _branchNo must be assigned before GetAutoTraderSettings runs, because the settings lookup
    ''' uses it to pick this branch's advertiser id.
    ''' </summary>
    Public Sub New(dms As clsDmsData, branchNo As String)
        _dms = dms
        _branchNo = branchNo
        GetAutoTraderSettings()
        ' Creates an empty working record. Later calls fill it in through GetAutoTraderAdvert or
        ' the Build*Record methods.
        _dms.CreateRecordOnly("AutoTraderData")
    End Sub
#End Region

#Region "Initialise"
    ''' <summary>
    ''' Loads the AutoTrader settings parameter record into "settings". Attribute 1 at the branch
    ''' position gives the advertiser id. Settings attributes 2 and 3 go, together with a JWT token
    ''' repository, into the StockManagementApi constructor.
    ''' </summary>
    Private Sub GetAutoTraderSettings()
        _dms.createrecord("settings", "PARAMETERS", "AUTOTRADER.STOCK.MANAGEMENT.API.SETTINGS")
        ' For example, with branch 2 this reads the second value of settings attribute 1.
        _advertiserId = _dms.data("settings", 1, _branchNo)
        Dim jwt As New QmJwtTokenRepository
        _atStockManagement = New StockManagementApi(jwt, _dms.data("settings", 2), _advertiserId, _dms.data("settings", 3))
    End Sub
#End Region

#Region "track advert record"
    ''' <summary>
    ''' Loads the stored advert for the current vehicle. It puts StockId into attribute 1 and then
    ''' replaces the whole record with what the load program returns, so any unsaved edits in the
    ''' record are lost. StockId must already be set.
    ''' </summary>
    Public Sub GetAutoTraderAdvert()
        _dms.data("AutoTraderData", 1, 0, 0) = StockId
        _dms.Record("AutoTraderData") = _dms.CallProg("WIN.VEHICLE.AUTOTRADER.ADVERT.LOAD", _dms.Record("AutoTraderData"))
    End Sub


    ''' <summary>
    ''' Rebuilds the picture list from files on the server. It tries "&lt;prefix&gt;_0.jpg" up to
    ''' "&lt;prefix&gt;_100.jpg" in the server images directory. For example, StockId "1234.1" gives
    ''' "1234_0.jpg", "1234_1.jpg" and so on.
    ''' </summary>
    Public Sub BuildImagesList()
        Dim count As Integer = 0
        For index As Integer = 0 To 100
            ' Only the text before the first "." is used. A StockId with no "." is used whole.
            Dim fileName As String = $"{StockId.Split("."c)(0)}_{index}.jpg"
            Using stream As IO.MemoryStream = New IO.MemoryStream
                Dim result As Byte() = _dms.ReadFile(IO.Path.Combine(FolderHelper.ServerImagesDirectory, fileName))
                ' A file that cannot be read ends the scan, so numbering is expected to have no
                ' gaps in missing files.
                If IsNothing(result) Then Exit For
                ' An empty file is skipped but does not end the scan, and it takes no slot in the
                ' list.
                If result.Length = 0 Then Continue For
                count += 1
                ' Found files are packed into values 1, 2, 3… of attribute 76, with the name in
                ' subvalue 1. If file 1 is empty, file 2 lands in value 2. Subvalues 2 and 3 are
                ' not written here.
                _dms.data("AutoTraderData", 76, count, 1) = fileName
            End Using
        Next
    End Sub
    ''' <summary>
    ''' Appends a picture to attribute 76 unless a value with the same subvalue 1 already exists.
    ''' With an empty list, Dcount is 0 and the picture goes into value 1.
    ''' </summary>
    Public Sub AddPicture(pictureId As String)
        Dim isAlreadyAdded = False
        Dim dcount As Integer = _dms.Dcount("AutoTraderData", 76, 0)
        For index = 1 To dcount
            If _dms.data("AutoTraderData", 76, index, 1) = pictureId Then
                isAlreadyAdded = True
            End If
        Next
        ' The new entry is written to the whole value (subvalue 0), so it holds only the picture
        ' id.
        If Not isAlreadyAdded Then _dms.data("AutoTraderData", 76, dcount + 1, 0) = pictureId
    End Sub

    ''' <summary>
    ''' Removes the first value in attribute 76 whose subvalue 1 matches, along with all its
    ''' subvalues. It marks the image list as changed. If there is no match, nothing changes. If
    ''' there are duplicates, only the first is removed.
    ''' </summary>
    Public Sub RemovePicture(pictureId As String)
        Dim dcount As Integer = _dms.Dcount("AutoTraderData", 76, 0)
        For index = 1 To dcount
            If _dms.data("AutoTraderData", 76, index, 1) <> pictureId Then Continue For
            ImageListChanged = True
            _dms.Delete("AutoTraderData", 76, index, 0)
            Exit For
        Next
    End Sub
    ''' <summary>
    ''' Swaps two picture positions in attribute 76. For example, moving 3 to 1 exchanges entries 1
    ''' and 3 and leaves entry 2 where it is. The three subvalues move together, so the name,
    ''' uploaded id and folder of each picture stay paired.
    ''' </summary>
    Public Sub MovePictureOrder(newPosition, oldPosition)
        Dim newPositionFileName As String = _dms.data("AutoTraderData", 76, newPosition, 1)
        Dim newPositionFileCloudId As String = _dms.data("AutoTraderData", 76, newPosition, 2)
        Dim newPositionFileFolder As String = _dms.data("AutoTraderData", 76, newPosition, 3)
        Dim oldPositionFileName As String = _dms.data("AutoTraderData", 76, oldPosition, 1)
        Dim oldPositionFileCloudId As String = _dms.data("AutoTraderData", 76, oldPosition, 2)
        Dim oldPositionFileFolder As String = _dms.data("AutoTraderData", 76, oldPosition, 3)
        _dms.data("AutoTraderData", 76, newPosition, 1) = oldPositionFileName
        _dms.data("AutoTraderData", 76, newPosition, 2) = oldPositionFileCloudId
        _dms.data("AutoTraderData", 76, newPosition, 3) = oldPositionFileFolder
        _dms.data("AutoTraderData", 76, oldPosition, 1) = newPositionFileName
        _dms.data("AutoTraderData", 76, oldPosition, 2) = newPositionFileCloudId
        _dms.data("AutoTraderData", 76, oldPosition, 3) = newPositionFileFolder
        ' Flags the list so that BuildMedia sends the new order.
        ImageListChanged = True

    End Sub

    ''' <summary>
    ''' Drops the "mod_AutoTraderData" record if it exists. PostVehicleAdvert treats the presence of
    ''' this record as a sign of local changes, and calls this once a new advert has been sent.
    ''' </summary>
    Private Sub DeleteModRecord()
        If _dms.RecordExists("mod_AutoTraderData") Then
            _dms.DeleteRecordOnly("mod_AutoTraderData")
        End If
    End Sub
#End Region

#Region "Create Payload"

    ''' <summary>
    ''' Builds the full payload from "AutoTraderData". Each section builder returns Nothing when it
    ''' has no data, so that section is left out of the request. With update=True, the advertiser is
    ''' dropped and the metadata is limited to the lifecycle state, which is the form UpdateAdvert
    ''' patches with.
    ''' </summary>
    Private Function BuildVehicleAdvert(Optional update As Boolean = False) As VehicleAdvert
        ' Must be set before the builders below run, because they all read through _recordName.
        _recordName = "AutoTraderData"
        Return New VehicleAdvert() With {.Vehicle = BuildVehicle(),
                                         .Advertiser = BuildAdvertiser(update),
                                         .Features = BuildFeatures(),
                                         .Media = BuildMedia(),
                                         .Metadata = BuildMetadata(update),
                                         .Adverts = BuildAdverts()}
    End Function

    Private Function BuildVehicle() As Plugins.Master.AutoTrader.API.Vehicle
        ' The whole vehicle section is omitted when none of the attributes checked by
        ' CheckVehicleDataIsModified holds a value.
        If Not CheckVehicleDataIsModified() Then Return Nothing

        ' Coded attributes are translated on the way out: 18 for drivetrain, 24 for start/stop, 60
        ' for ownership, 78 for service history and 87–89 for condition. Attributes 55–58 are
        ' grouped into the Oem section.
        Return New Plugins.Master.AutoTrader.API.Vehicle() With {.Registration = _dms.DataObject(_recordName, 3),
                                   .FirstRegistrationDate = _dms.DataDateInternational(_recordName, 4),
                                   .Vin = _dms.DataObject(_recordName, 5),
                                   .Make = _dms.DataObject(_recordName, 6),
                                   .Model = _dms.DataObject(_recordName, 7),
                                   .Generation = _dms.DataObject(_recordName, 8),
                                   .Derivative = _dms.DataObject(_recordName, 9),
                                   .DerivativeId = _dms.DataObject(_recordName, 10),
                                   .VehicleType = _dms.DataObject(_recordName, 11),
                                   .Trim = _dms.DataObject(_recordName, 12),
                                   .BodyType = _dms.DataObject(_recordName, 13),
                                   .FuelType = _dms.DataObject(_recordName, 14),
                                   .FuelAspiration = _dms.DataObject(_recordName, 15),
                                   .FuelDelivery = _dms.DataObject(_recordName, 16),
                                   .TransmissionType = _dms.DataObject(_recordName, 17),
                                   .Drivetrain = GetVehicleDriveTrain(_dms.DataObject(_recordName, 18)),
                                   .Seats = _dms.DataNumericObject(_recordName, 19),
                                   .Doors = _dms.DataNumericObject(_recordName, 20),
                                   .Gears = _dms.DataNumericObject(_recordName, 21),
                                   .Valves = _dms.DataNumericObject(_recordName, 22),
                                   .Cylinders = _dms.DataNumericObject(_recordName, 23),
                                   .StartStop = BuildStartAndStop(),
                                   .Co2EmissionGPKM = _dms.DataNumericObject(_recordName, 25),
                                   .TopSpeedMPH = _dms.DataNumericObject(_recordName, 26),
                                   .ZeroToSixtyMPHSeconds = _dms.DataObject(_recordName, 27),
                                   .BadgeEngineSizeLitres = _dms.DataNumericObject(_recordName, 28),
                                   .EngineCapacityCC = _dms.DataNumericObject(_recordName, 29),
                                   .EnginePowerBHP = _dms.DataNumericObject(_recordName, 30),
                                   .FuelCapacityLitres = _dms.DataNumericObject(_recordName, 31),
                                   .FuelEconomyNEDCExtraUrbanMPG = _dms.DataSingleObject(_recordName, 32),
                                   .FuelEconomyNEDCUrbanMPG = _dms.DataSingleObject(_recordName, 33),
                                   .FuelEconomyNEDCCombinedMPG = _dms.DataSingleObject(_recordName, 34),
                                   .FuelEconomyWLTPLowMPG = _dms.DataSingleObject(_recordName, 35),
                                   .FuelEconomyWLTPMediumMPG = _dms.DataSingleObject(_recordName, 36),
                                   .FuelEconomyWLTPHighMPG = _dms.DataSingleObject(_recordName, 37),
                                   .FuelEconomyWLTPExtraHighMPG = _dms.DataSingleObject(_recordName, 38),
                                   .FuelEconomyWLTPCombinedMPG = _dms.DataSingleObject(_recordName, 39),
                                   .BatteryChargeTime = _dms.DataObject(_recordName, 40),
                                   .BatteryQuickChargeTime = _dms.DataObject(_recordName, 41),
                                   .BatteryRangeMiles = _dms.DataObject(_recordName, 42),
                                   .BatteryCapacityKWH = _dms.DataObject(_recordName, 43),
                                   .BatteryUsableCapacityKWH = _dms.DataObject(_recordName, 44),
                                   .LengthMM = _dms.DataNumericObject(_recordName, 45),
                                   .HeightMM = _dms.DataNumericObject(_recordName, 46),
                                   .WidthMM = _dms.DataNumericObject(_recordName, 47),
                                   .WheelbaseMM = _dms.DataNumericObject(_recordName, 48),
                                   .MinimumKerbWeightKG = _dms.DataNumericObject(_recordName, 49),
                                   .GrossVehicleWeightKG = _dms.DataNumericObject(_recordName, 50),
                                   .BootSpaceSeatsUpLitres = _dms.DataSingleObject(_recordName, 51),
                                   .BootSpaceSeatsDownLitres = _dms.DataSingleObject(_recordName, 52),
                                   .InsuranceGroup = _dms.DataObject(_recordName, 53),
                                   .InsuranceSecurityCode = _dms.DataObject(_recordName, 54),
                                   .Oem = BuildVehicleOem(),
                                   .Colour = _dms.DataObject(_recordName, 59),
                                   .OwnershipCondition = BuildOwnership(_recordName),
                                   .OdometerReadingMiles = _dms.DataNumericObject(_recordName, 62),
                                   .Plate = _dms.DataObject(_recordName, 65),
                                   .YearOfManufacture = _dms.DataObject(_recordName, 66),
                                   .EngineNumber = _dms.DataObject(_recordName, 67),
                                   .ServiceHistory = SetServiceHistory(_dms.data(_recordName, 78)),
                                   .MotExpiryDate = _dms.DataDateInternational(_recordName, 81),
                                   .PreviousOwners = _dms.DataNumericObject(_recordName, 86),
                                   .InteriorCondition = SetCondition(_dms.data(_recordName, 87)),
                                   .BodyCondition = SetCondition(_dms.data(_recordName, 88)),
                                   .TyreCondition = SetCondition(_dms.data(_recordName, 89))}
    End Function

    ''' <summary>
    ''' Returns True at the first non-empty attribute among 1–60, 62, 65–67, 86–89, 78 and 81, and
    ''' False only when all of them are empty. Attribute 1 is in the first range, so a record
    ''' carrying the stock id written by GetAutoTraderAdvert returns True here.
    ''' </summary>
    Private Function CheckVehicleDataIsModified() As Object
        For index = 1 To 60
            If Not _dms.DataObject(_recordName, index).IsNullOrEmpty() Then Return True
        Next
        If Not _dms.DataObject(_recordName, 62).IsNullOrEmpty() Then Return True
        For index = 65 To 67
            If Not _dms.DataObject(_recordName, index).IsNullOrEmpty() Then Return True
        Next
        For index = 86 To 89
            If Not _dms.DataObject(_recordName, index).IsNullOrEmpty() Then Return True
        Next
        If Not _dms.DataObject(_recordName, 78).IsNullOrEmpty() Then Return True
        If Not _dms.DataObject(_recordName, 81).IsNullOrEmpty() Then Return True
        Return False
    End Function
    ''' <summary>
    ''' Turns a page of this dealer's adverts into a ten-column string table, one row per advert. An
    ''' empty list gives a table with columns but no rows.
    ''' </summary>
    Private Function BuildMyAdvertsReport(adverts As List(Of VehicleAdvert)) As DataView

        Dim myDataSet As New DataSet
        Dim data As New DataView
        Dim myDataTable As New DataTable

        myDataTable = myDataSet.Tables.Add("Data")
        With myDataTable
            .Columns.Add("Navigator Stock No", GetType(String))
            .Columns.Add("Registration Number", GetType(String))
            .Columns.Add("Autotrader Advert Id", GetType(String))
            .Columns.Add("Autotrader Stock Id", GetType(String))
            .Columns.Add("Make", GetType(String))
            .Columns.Add("Model", GetType(String))
            .Columns.Add("Derivative", GetType(String))
            .Columns.Add("Forecourt price", GetType(String))
            .Columns.Add("Advertising Status", GetType(String))
            .Columns.Add("Lifecycle State", GetType(String))
            .BeginLoadData()
            Dim myDataRow As DataRow
            If adverts.Count > 0 Then

                For Each vehicleAdvert In adverts
                    Dim advertiserId As String = vehicleAdvert.Advertiser?.AdvertiserId

                    Dim amount As Object = vehicleAdvert.Adverts?.ForecourtPrice?.AmountGBP
                    Dim navigatorStockId As String = vehicleAdvert.Metadata?.ExternalStockId

                    If Not navigatorStockId.IsNullOrEmpty() Then
                        ' Only dotted DMS-style ids are shown. For example, "5570" is blanked
                        ' while "5570.1" is kept. The row is still added.
                        If Not navigatorStockId.Contains(".") Then navigatorStockId = String.Empty
                    End If
                    If Not IsNothing(amount) Then
                        ' "F" formats with fixed decimals, for example 12995 becomes "12995.00". A
                        ' missing price shows as "0.00" rather than an empty cell.
                        amount = Format(amount, "F")
                    Else
                        amount = "0.00"
                    End If
                    If navigatorStockId = "5570.1" Then navigatorStockId = String.Empty 'this is a test advert
                    myDataRow = .NewRow

                    myDataRow("Navigator Stock No") = navigatorStockId
                    myDataRow("Registration Number") = vehicleAdvert.Vehicle?.Registration
                    myDataRow("Autotrader Advert Id") = vehicleAdvert.Metadata?.SearchId
                    myDataRow("Autotrader Stock Id") = vehicleAdvert.Metadata?.StockId
                    myDataRow("Make") = vehicleAdvert.Vehicle?.Make
                    myDataRow("Model") = vehicleAdvert.Vehicle?.Model
                    myDataRow("Derivative") = vehicleAdvert.Vehicle?.Derivative
                    myDataRow("Forecourt price") = amount
                    myDataRow("Advertising Status") = vehicleAdvert.Adverts?.RetailAdverts?.AutotraderAdvert?.Status
                    myDataRow("Lifecycle State") = vehicleAdvert.Metadata?.LifecycleState
                    .Rows.Add(myDataRow)
                Next
            End If
            ' AcceptChanges marks the loaded rows as unchanged, so consumers of the view see no
            ' pending row states.
            .AcceptChanges()
            .EndLoadData()
        End With

        ' Returns the table's default view. The DataSet and table stay alive through the view.
        Return myDataSet.Tables("Data").DefaultView
    End Function


    ''' <summary>
    ''' Looks up a registration through the stock-analysis program. It resets the parameter record,
    ''' puts the registration in attribute 8, and reads the result record. When the result's
    ''' attribute 3 holds a value, its first value becomes StockId. Otherwise StockId is left
    ''' unchanged.
    ''' </summary>
    Function VehicleExistInNavigator(registrationNo) As Boolean
        If Not _dms.RecordExists("searchVehicleParams") Then _dms.CreateRecordOnly("searchVehicleParams")

        If Not _dms.RecordExists("searchVehicle") Then _dms.CreateRecordOnly("searchVehicle")
        _dms.Record("searchVehicleParams").StringVal = String.Empty
        _dms.data("searchVehicleParams", 8, 0, 0) = registrationNo
        _dms.Record("searchVehicle") = _dms.CallProg("WIN.VEHICLE.REPORT.STOCK.ANALYSIS", _dms.Record("searchVehicleParams"))
        If _dms.data("searchVehicle", 3).IsNullOrEmpty Then Return False 'the vehicle dosnt exist in navigator
        ' If more than one stock record matches, the first one wins.
        StockId = _dms.data("searchVehicle", 3, 1)
        Return True
    End Function

    ''' <summary>
    ''' Creates a used-stock record for a registration. An HPI descriptive check fills "vrmRecord"
    ''' under a temporary key built from the machine name. The branch and user go into attributes 14
    ''' and 15. The create program's returned attribute 1 becomes StockId. The branchNo argument is
    ''' used here, not _branchNo.
    ''' </summary>
    Sub CreateVehicleStock(registrationNo As String, userNo As String, branchNo As String)
        If _dms.RecordExists("vrmRecord") Then
            ' Reusing the record, the old contents are cleared first so nothing from an earlier
            ' lookup is carried into the new stock record.
            _dms.Record("vrmRecord").StringVal = String.Empty
        Else
            _dms.CreateRecordOnly("vrmRecord")
        End If
        ' The HPI object is disposed once the created record has been read back.
        Using hpi As New MinoZa.Hpi
            hpi.DescriptiveCheck(registrationNo, True, False)
            _dms.Record("vrmRecord") = hpi.BuildCustomerRecord("tmp" & Environment.MachineName)
            _dms.data("vrmRecord", 14, 0, 0) = branchNo
            _dms.data("vrmRecord", 15, 0, 0) = userNo
            _dms.Record("vrmRecord") = _dms.CallProg("WIN.VEHICLE.CREATE.USED.FROM.AUTOTRADER", _dms.Record("vrmRecord"))
            StockId = _dms.data("vrmRecord", 1)
        End Using

    End Sub


    ''' <summary>
    ''' Builds a table of competitor adverts from a public search. Rows whose advertiser id equals
    ''' this dealer's _advertiserId are left out, and prices are formatted as in
    ''' BuildMyAdvertsReport.
    ''' </summary>
    Private Function BuildSimilarVehiclesReport(adverts As List(Of VehicleAdvert)) As DataView

        Dim myDataSet As New DataSet
        Dim data As New DataView
        Dim myDataTable As DataTable

        myDataTable = myDataSet.Tables.Add("Data")
        With myDataTable
            .Columns.Add("Make", GetType(String))
            .Columns.Add("Model", GetType(String))
            .Columns.Add("Derivative", GetType(String))
            .Columns.Add("Attention grabber", GetType(String))
            .Columns.Add("Description", GetType(String))
            .Columns.Add("Forecourt price", GetType(String))
            .Columns.Add("Year of manufacture", GetType(String))
            .Columns.Add("Mileage", GetType(String))
            .BeginLoadData()
            Dim myDataRow As DataRow
            If adverts.Count > 0 Then

                For Each vehicleAdvert In adverts
                    Dim advertiserId As String = vehicleAdvert.Advertiser?.AdvertiserId
                    Dim amount As Object = vehicleAdvert.Adverts?.ForecourtPrice?.AmountGBP
                    If Not IsNothing(amount) Then
                        amount = Format(amount, "F")
                    Else
                        amount = "0.00"
                    End If
                    ' An advert with no advertiser id compares as an empty string, so it is
                    ' included unless _advertiserId is also empty.
                    If advertiserId <> _advertiserId Then
                        myDataRow = .NewRow

                        myDataRow("Make") = vehicleAdvert.Vehicle?.Make
                        myDataRow("Model") = vehicleAdvert.Vehicle?.Model
                        myDataRow("Derivative") = vehicleAdvert.Vehicle?.Derivative
                        myDataRow("Attention grabber") = vehicleAdvert.Adverts?.RetailAdverts?.AttentionGrabber
                        myDataRow("Description") = vehicleAdvert.Adverts?.RetailAdverts?.Description
                        myDataRow("Forecourt price") = amount
                        myDataRow("Year of manufacture") = vehicleAdvert.Vehicle?.YearOfManufacture
                        myDataRow("Mileage") = vehicleAdvert.Vehicle?.OdometerReadingMiles
                        .Rows.Add(myDataRow)
                    End If
                Next

            End If
            .AcceptChanges()
            .EndLoadData()
        End With

        Return myDataSet.Tables("Data").DefaultView
    End Function
    ''' <summary>
    ''' Builds page 1 of a public search. When attribute 10 holds a derivative id, the search uses
    ''' that id alone. Otherwise it falls back to make (6) and model (7), and attribute 9, which
    ''' BuildVehicleDataRecord fills from Vehicle.Derivative, goes into DerivativeId.
    ''' </summary>
    Private Function BuildPublicSearchParameters() As VehicleAdvertSearchParameters
        Dim avaSearchParams As New VehicleAdvertSearchParameters With {
            .SearchType = "public",
            .Page = 1
        }
        If Not _dms.data("AutoTraderData", 10).IsNullOrEmpty() Then
            avaSearchParams.DerivativeId = _dms.DataObject("AutoTraderData", 10)
        Else
            avaSearchParams.StandardMake = _dms.DataObject("AutoTraderData", 6)
            avaSearchParams.StandardModel = _dms.DataObject("AutoTraderData", 7)
            avaSearchParams.DerivativeId = _dms.DataObject("AutoTraderData", 9)
        End If
        Return avaSearchParams
    End Function
    ''' <summary>
    ''' Searches are always scoped to this advertiser. With no search id, the search lists adverts
    ''' 200 per page. With a search id, it looks up that one advert and leaves the page size at its
    ''' default.
    ''' </summary>
    Private Function BuildAdvertSearchParameters(pageNo As Integer, Optional autoTraderSearchId As String = "") As VehicleAdvertSearchParameters
        Dim avaSearchParams As New VehicleAdvertSearchParameters With {
            .AdvertiserId = _advertiserId,
            .Page = pageNo
        }
        If autoTraderSearchId.IsNullOrEmpty() Then
            avaSearchParams.PageSize = 200
        Else
            avaSearchParams.SearchId = autoTraderSearchId
        End If
        Return avaSearchParams
    End Function

    ''' <summary>
    ''' Maps attribute 60: "1" gives "Used" and "0" gives "New". Any other value gives Nothing,
    ''' which leaves OwnershipCondition unset in the payload.
    ''' </summary>
    Private Function BuildOwnership(recordName As String)
        Dim ownership As String = _dms.data(recordName, 60)
        Select Case ownership
            Case "1"
                Return "Used"
            Case "0"
                Return "New"
            Case Else
                Return Nothing
        End Select
    End Function
    ''' <summary>
    ''' Three-state mapping of attribute 24: "1" gives True, "0" gives False, and anything else
    ''' gives Nothing so StartStop is left unset.
    ''' </summary>
    Private Function BuildStartAndStop()
        Dim startAndStop As String = _dms.data(_recordName, 24)
        Select Case startAndStop
            Case "1"
                Return True
            Case "0"
                Return False
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Converts a stored drivetrain code to AutoTrader text. SetVehicleDriveTrain is the exact
    ''' inverse, so "Rear Wheel Drive" is stored as "2" and read back as "Rear Wheel Drive". An
    ''' unknown code gives Nothing.
    ''' </summary>
    Private Function GetVehicleDriveTrain(driveTrainVm As String) As String
        Select Case driveTrainVm
            Case "1"
                Return "Front Wheel Drive"
            Case "2"
                Return "Rear Wheel Drive"
            Case "3"
                Return "Four Wheel Drive"
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Used by BuildVehicleDataRecord to store the drivetrain as a code. Text outside the three
    ''' known values gives Nothing.
    ''' </summary>
    Private Function SetVehicleDriveTrain(driveTrain As String)
        Select Case driveTrain
            Case "Front Wheel Drive"
                Return "1"
            Case "Rear Wheel Drive"
                Return "2"
            Case "Four Wheel Drive"
                Return "3"
            Case Else
                Return Nothing
        End Select
    End Function
    ''' <summary>
    ''' Same mapping as the one-argument overload, but it reads attribute 18 of "AutoTraderData"
    ''' directly instead of through _recordName.
    ''' </summary>
    Private Function GetVehicleDriveTrain() As Object

        Select Case _dms.DataObject("AutoTraderData", 18)
            Case "1"
                Return "Front Wheel Drive"
            Case "2"
                Return "Rear Wheel Drive"
            Case "3"
                Return "Four Wheel Drive"
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Maps service-history codes 1–3 from attribute 78 to AutoTrader text. Any other value gives
    ''' Nothing and leaves ServiceHistory unset.
    ''' </summary>
    Private Function SetServiceHistory(serviceVm As String)
        Select Case serviceVm
            Case "1"
                Return "Full service history"
            Case "2"
                Return "Full dealership history"
            Case "3"
                Return "Service History"
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Shared by interior (87), body (88) and tyre (89) condition. Codes 1 to 5 run from "Poor" to
    ''' "New", and anything else gives Nothing.
    ''' </summary>
    Private Function SetCondition(conditionVm As String) As String

        Select Case conditionVm
            Case "1"
                Return "Poor"
            Case "2"
                Return "Average"
            Case "3"
                Return "Good"
            Case "4"
                Return "Excellent"
            Case "5"
                Return "New"
            Case Else
                Return Nothing
        End Select
    End Function
    ''' <summary>
    ''' The OEM section is omitted only when all four attributes 55–58 are empty. If any one holds a
    ''' value, all four are sent. And does not short-circuit, so all four are read either way.
    ''' </summary>
    Private Function BuildVehicleOem() As VehicleOem
        If _dms.DataObject(_recordName, 55).IsNullOrEmpty And
           _dms.DataObject(_recordName, 56).IsNullOrEmpty And
           _dms.DataObject(_recordName, 57).IsNullOrEmpty And
           _dms.DataObject(_recordName, 58).IsNullOrEmpty Then Return Nothing

        Return New VehicleOem() With {.EngineType = _dms.DataObject(_recordName, 55),
                                      .EngineTechnology = _dms.DataObject(_recordName, 56),
                                      .EngineMarketing = _dms.DataObject(_recordName, 57),
                                      .EditionDescription = _dms.DataObject(_recordName, 58)}
    End Function

    ''' <summary>
    ''' A patch never sends the advertiser. Only a new advert carries this dealer's id.
    ''' </summary>
    Private Function BuildAdvertiser(update As Boolean) As AdvertiserSummary
        If update Then Return Nothing
        Return New AdvertiserSummary() With {.AdvertiserId = _advertiserId}
    End Function

    ''' <summary>
    ''' Builds the prices and retail advert section. Attribute 64 is read as a whole number.
    ''' Positive values are divided by 100, and the result is assigned back to an Integer?, which
    ''' rounds to whole pounds. For example, 1299549 gives 12995. Zero and negative values are kept
    ''' as they are, and zero still produces a price of 0.
    ''' </summary>
    Private Function BuildAdverts() As Adverts
        Dim forecourtPrice As Object = Nothing
        Dim totalPriceV As Nullable(Of Integer) = _dms.DataNumericObject(_recordName, 64)
        If Not IsNothing(totalPriceV) Then
            If totalPriceV > 0 Then
                totalPriceV = (CDbl(totalPriceV) / 100)
            End If
        End If

        If Not IsNothing(totalPriceV) Then forecourtPrice = New ForeCourtPrice() With {.AmountGBP = totalPriceV}
        Dim purchasePrice As Object = Nothing
        ' The purchase price from attribute 101 is sent as read, without the division by 100
        ' applied to attribute 64.
        If Not _dms.data(_recordName, 101).IsNullOrEmpty() Then purchasePrice = New PurchasePrice() With {.AmountGBP = _dms.DataNumericObject(_recordName, 101)}
        Dim retailAdvert As RetailAdverts = BuildRetailAdvert()


        ' The section is dropped only when it has no forecourt price, no purchase price and no
        ' retail advert.
        If IsNothing(forecourtPrice) And
           IsNothing(purchasePrice) And
           IsNothing(retailAdvert) Then Return Nothing

        Return New Adverts() With {.ForecourtPrice = forecourtPrice,
                                   .PurchasePrice = purchasePrice,
                                   .RetailAdverts = retailAdvert}

    End Function

    ''' <summary>
    ''' Builds the retail advert. Empty text fields become Nothing so they are left out. The price
    ''' from attribute 64 is converted as in BuildAdverts and sent as both the supplied and total
    ''' price.
    ''' </summary>
    Private Function BuildRetailAdvert() As RetailAdverts

        ' The "ü" character is removed from the stored description and attention grabber before
        ' they are sent.
        Dim description As String = _dms.data(_recordName, 110).Replace("ü", "")
        If description.IsNullOrEmpty() Then description = Nothing

        Dim attentionGrabbber As String = _dms.data(_recordName, 109).Replace("ü", "")
        If attentionGrabbber.IsNullOrEmpty() Then attentionGrabbber = Nothing
        Dim forecourtPrice As Object = Nothing
        Dim totalPriceV As Nullable(Of Integer) = _dms.DataNumericObject(_recordName, 64)
        If Not IsNothing(totalPriceV) Then
            If totalPriceV > 0 Then
                totalPriceV = (CDbl(totalPriceV) / 100)
            End If
        End If
        If Not IsNothing(totalPriceV) Then forecourtPrice = New Price() With {.AmountGBP = totalPriceV}

        Dim displayOptions As Object = BuildDisplayOptions()
        ' The local names are crossed here, but each result is assigned to its matching property
        ' below: BuildAutotraderAdvert goes to AutotraderAdvert and BuildAdvertiserAdvert goes to
        ' AdvertiserAdvert.
        Dim advertiserAdvert As Object = BuildAutotraderAdvert()
        Dim autotraderAdvert As Object = BuildAdvertiserAdvert()
        Dim locator As Object = BuildLocatorAdvert()
        Dim vatStatus = BuildVatExluded()

        Dim retailAdvert As New RetailAdverts() With {.vatStatus = vatStatus,
                                                      .AttentionGrabber = attentionGrabbber,
                                                      .Description = description,
                                                      .DisplayOptions = displayOptions,
                                                      .AutotraderAdvert = advertiserAdvert,
                                                      .AdvertiserAdvert = autotraderAdvert,
                                                      .LocatorAdvert = locator,
                                                      .suppliedPrice = forecourtPrice,
                                                      .totalPrice = forecourtPrice}

        ' LocatorAdvert is not part of this check, so a locator status on its own does not keep
        ' the retail advert section.
        If IsNothing(vatStatus) And
           IsNothing(attentionGrabbber) And
           IsNothing(description) And
           IsNothing(displayOptions) And
           IsNothing(advertiserAdvert) And
           IsNothing(autotraderAdvert) And
           IsNothing(forecourtPrice) Then Return Nothing
        Return retailAdvert


    End Function

    ''' <summary>
    ''' Reads the advertiser-site publish flag from attribute 123, value 1, subvalue 1. "1" means
    ''' PUBLISHED and "0" means NOT_PUBLISHED. Any other value omits the status.
    ''' </summary>
    Private Function BuildAdvertiserAdvert()
        Dim status As String = String.Empty
        Select Case _dms.data(_recordName, 123, 1, 1)
            Case "1"
                status = "PUBLISHED"
            Case "0"
                status = "NOT_PUBLISHED"
        End Select
        If status.IsNullOrEmpty() Then Return Nothing
        Return New AdvertiserAdvert() With {.Status = status}
    End Function
    ''' <summary>
    ''' Same mapping as the other publish flags, read from attribute 123, value 1, subvalue 2.
    ''' </summary>
    Private Function BuildLocatorAdvert()
        Dim status As String = String.Empty
        Select Case _dms.data(_recordName, 123, 1, 2)
            Case "1"
                status = "PUBLISHED"
            Case "0"
                status = "NOT_PUBLISHED"
        End Select
        If status.IsNullOrEmpty() Then Return Nothing
        Return New LocatorAdvert() With {.Status = status}
    End Function
    ''' <summary>
    ''' Same mapping, read from attribute 122.
    ''' </summary>
    Private Function BuildAutotraderAdvert()
        Dim status As String = String.Empty
        Select Case _dms.data(_recordName, 122)
            Case "1"
                status = "PUBLISHED"
            Case "0"
                status = "NOT_PUBLISHED"
        End Select
        If status.IsNullOrEmpty() Then Return Nothing
        Return New AutoTraderAdvert() With {.Status = status}
    End Function
    ''' <summary>
    ''' Maps attribute 95: "0" gives "ex VAT" and "1" gives "Inc VAT". Anything else gives Nothing
    ''' and leaves the VAT status unset.
    ''' </summary>
    Private Function BuildVatExluded() As String
        Select Case _dms.DataObject(_recordName, 95)
            Case "0"
                Return "ex VAT"
            Case "1"
                Return "Inc VAT"
            Case Else
                Return Nothing
        End Select
    End Function

    ''' <summary>
    ''' Returns a DisplayOptions object only when at least one of the seven flags in attributes
    ''' 111–117 holds a value. All seven are then sent, and unset flags go as Nothing.
    ''' </summary>
    Private Function BuildDisplayOptions()
        If IsNothing(_dms.DataBoolean(_recordName, 111)) And
           IsNothing(_dms.DataBoolean(_recordName, 112)) And
           IsNothing(_dms.DataBoolean(_recordName, 113)) And
           IsNothing(_dms.DataBoolean(_recordName, 114)) And
           IsNothing(_dms.DataBoolean(_recordName, 115)) And
           IsNothing(_dms.DataBoolean(_recordName, 116)) And
           IsNothing(_dms.DataBoolean(_recordName, 117)) Then Return Nothing
        Return New DisplayOptions() With {.ExcludeMot = _dms.DataBoolean(_recordName, 111),
                                          .ExcludeWarranty = _dms.DataBoolean(_recordName, 112),
                                          .ExcludeTyreCondition = _dms.DataBoolean(_recordName, 113),
                                          .ExcludeBodyCondition = _dms.DataBoolean(_recordName, 114),
                                          .ExcludeInteriorDetails = _dms.DataBoolean(_recordName, 115),
                                          .ExcludePreviousOwners = _dms.DataBoolean(_recordName, 116),
                                          .ExcludeStrapline = _dms.DataBoolean(_recordName, 117)}
    End Function

    ''' <summary>
    ''' Sends features only after the feature list has been edited. Each value of attribute 119
    ''' whose subvalue 7 is "1" contributes its name, type and category. If no value qualifies, this
    ''' returns Nothing rather than an empty list, so the section is omitted.
    ''' </summary>
    Private Function BuildFeatures() As List(Of VehicleFeature)

        Dim features As New List(Of VehicleFeature)
        If FeatureListChanged Then
            Dim dcount As Integer = _dms.Dcount("AutoTraderData", 119)
            For index = 1 To dcount
                If _dms.DataObject("AutoTraderData", 119, index, 7) = "1" Then
                    features.Add(New VehicleFeature With {.Name = _dms.DataObject("AutoTraderData", 119, index, 1),
                                                          .Type = _dms.DataObject("AutoTraderData", 119, index, 2),
                                                          .Category = _dms.DataObject("AutoTraderData", 119, index, 3)})
                End If
            Next
        End If
        If features.Count > 0 Then Return features
        Return Nothing
    End Function

    ''' <summary>
    ''' Collects subvalue 2 of every attribute-76 value as image ids. Any picture with an empty
    ''' subvalue 3 marks the list as changed. BuildImagesList writes only subvalue 1, so freshly
    ''' listed pictures always trigger this.
    ''' </summary>
    Private Function BuildMedia() As Media
        Dim forAddition As New List(Of Image)
        Dim dCount As Integer = _dms.Dcount("AutoTraderData", 76)
        For index = 1 To dCount
            If _dms.data("AutoTraderData", 76, index, 3).IsNullOrEmpty Then ImageListChanged = True
            forAddition.Add(New Image With {.ImageId = _dms.DataObject("AutoTraderData", 76, index, 2)})
        Next
        Dim media As New Media() With {.VideoUrl = _dms.DataObject(_recordName, 77)}
        ' Images are sent only when the list has changed. Otherwise media goes out only if there
        ' is a video URL in attribute 77, and if there is neither, the section is omitted.
        If ImageListChanged Then
            media.Images = forAddition
            Return media
        End If
        If Not _dms.DataObject(_recordName, 77).IsNullOrEmpty Then Return media
        Return Nothing

    End Function
    ''' <summary>
    ''' For a patch, this sends only the lifecycle state and returns Nothing when attribute 61 is
    ''' empty. For a new advert, it sends the forecourt date (100), StockId as the external stock
    ''' id, the search id (2), the AutoTrader stock id (121) and the lifecycle state.
    ''' </summary>
    Private Function BuildMetadata(update As Boolean) As Metadata
        Dim metadata As New Metadata
        If update Then


            If _dms.DataObject(_recordName, 61).IsNullOrEmpty() Then Return Nothing
            metadata.LifecycleState = BuildLifeCycleState(_dms.DataObject(_recordName, 61))
            Return metadata
        End If

        metadata.DateOnForecourt = _dms.DataDateInternational(_recordName, 100)
        metadata.ExternalStockId = StockId
        metadata.SearchId = _dms.DataObject(_recordName, 2)
        metadata.StockId = _dms.DataObject(_recordName, 121)
        metadata.LifecycleState = BuildLifeCycleState(_dms.DataObject(_recordName, 61))
        Return metadata
    End Function

    ''' <summary>
    ''' Maps lifecycle codes 0–4 to AutoTrader state names. BuildLifeCycleStateFromAdvert is the
    ''' exact inverse, for example "FORECOURT" is stored as "1". Unknown values give Nothing.
    ''' </summary>
    Private Function BuildLifeCycleState(lifeCycleVm As String) As String
        Select Case lifeCycleVm
            Case "0"
                Return "DUE_IN"
            Case "1"
                Return "FORECOURT"
            Case "2"
                Return "SALE_IN_PROGRESS"
            Case "3"
                Return "WASTEBIN"
            Case "4"
                Return "DELETED"
            Case Else
                Return Nothing
        End Select
    End Function


#End Region

#Region "Post to main datasets"
    ''' <summary>
    ''' Writes fetched vehicle data into the working record. Vehicle, MOT and feature sections are
    ''' written only when present. The picture list is then rebuilt from disk, and the advert status
    ''' in attribute 120 is reset to NOT_PUBLISHED.
    ''' </summary>
    Private Sub BuildVehicleAdvertRecord(advertData As VehicleData)
        If Not IsNothing(advertData.Vehicle) Then BuildVehicleDataRecord(advertData.Vehicle)
        If Not IsNothing(advertData.MotTests) Then BuildVehicleMotTestsDataRecord(advertData.MotTests)
        If Not IsNothing(advertData.Features) Then BuildVehicleFeaturesDataRecord(advertData.Features)
        BuildImagesList()
        _dms.data("AutoTraderData", 120, 0, 0) = "NOT_PUBLISHED"
    End Sub

    ''' <summary>
    ''' Copies vehicle fields into attributes 3–89 of "AutoTraderData". Events are suppressed during
    ''' the bulk write and the screen controls are refreshed once at the end. Attributes not written
    ''' here, such as 62 and 64, keep their current values.
    ''' </summary>
    Private Sub BuildVehicleDataRecord(vehicle As Plugins.Master.AutoTrader.API.Vehicle)
        _dms.NoEvents = True
        _dms.data("AutoTraderData", 3, 0, 0) = vehicle.Registration
        _dms.dataDate("AutoTraderData", 4, 0, 0) = vehicle.FirstRegistrationDate
        _dms.data("AutoTraderData", 5, 0, 0) = vehicle.Vin
        _dms.data("AutoTraderData", 6, 0, 0) = vehicle.Make
        _dms.data("AutoTraderData", 7, 0, 0) = vehicle.Model
        _dms.data("AutoTraderData", 8, 0, 0) = vehicle.Generation
        _dms.data("AutoTraderData", 9, 0, 0) = vehicle.Derivative
        _dms.data("AutoTraderData", 10, 0, 0) = vehicle.DerivativeId
        _dms.data("AutoTraderData", 11, 0, 0) = vehicle.VehicleType
        _dms.data("AutoTraderData", 12, 0, 0) = vehicle.Trim
        _dms.data("AutoTraderData", 13, 0, 0) = vehicle.BodyType
        _dms.data("AutoTraderData", 14, 0, 0) = vehicle.FuelType
        _dms.data("AutoTraderData", 15, 0, 0) = vehicle.FuelAspiration
        _dms.data("AutoTraderData", 16, 0, 0) = vehicle.FuelDelivery
        _dms.data("AutoTraderData", 17, 0, 0) = vehicle.TransmissionType
        ' Drivetrain is stored as a code through SetVehicleDriveTrain. The other fields are stored
        ' as received.
        _dms.data("AutoTraderData", 18, 0, 0) = SetVehicleDriveTrain(vehicle.Drivetrain)
        _dms.data("AutoTraderData", 19, 0, 0) = vehicle.Seats
        _dms.data("AutoTraderData", 20, 0, 0) = vehicle.Doors
        _dms.data("AutoTraderData", 21, 0, 0) = vehicle.Gears
        _dms.data("AutoTraderData", 22, 0, 0) = vehicle.Valves
        _dms.data("AutoTraderData", 23, 0, 0) = vehicle.Cylinders
        _dms.data("AutoTraderData", 24, 0, 0) = vehicle.StartStop
        _dms.data("AutoTraderData", 25, 0, 0) = vehicle.Co2EmissionGPKM
        _dms.data("AutoTraderData", 26, 0, 0) = vehicle.TopSpeedMPH
        _dms.data("AutoTraderData", 27, 0, 0) = vehicle.ZeroToSixtyMPHSeconds
        _dms.data("AutoTraderData", 28, 0, 0) = vehicle.BadgeEngineSizeLitres
        _dms.data("AutoTraderData", 29, 0, 0) = vehicle.EngineCapacityCC
        _dms.data("AutoTraderData", 30, 0, 0) = vehicle.EnginePowerBHP
        _dms.data("AutoTraderData", 31, 0, 0) = vehicle.FuelCapacityLitres
        _dms.data("AutoTraderData", 32, 0, 0) = vehicle.FuelEconomyNEDCExtraUrbanMPG
        _dms.data("AutoTraderData", 33, 0, 0) = vehicle.FuelEconomyNEDCUrbanMPG
        _dms.data("AutoTraderData", 34, 0, 0) = vehicle.FuelEconomyNEDCCombinedMPG
        _dms.data("AutoTraderData", 35, 0, 0) = vehicle.FuelEconomyWLTPLowMPG
        _dms.data("AutoTraderData", 36, 0, 0) = vehicle.FuelEconomyWLTPMediumMPG
        _dms.data("AutoTraderData", 37, 0, 0) = vehicle.FuelEconomyWLTPHighMPG
        _dms.data("AutoTraderData", 38, 0, 0) = vehicle.FuelEconomyWLTPExtraHighMPG
        _dms.data("AutoTraderData", 39, 0, 0) = vehicle.FuelEconomyWLTPCombinedMPG
        _dms.data("AutoTraderData", 40, 0, 0) = vehicle.BatteryChargeTime
        _dms.data("AutoTraderData", 41, 0, 0) = vehicle.BatteryQuickChargeTime
        _dms.data("AutoTraderData", 42, 0, 0) = vehicle.BatteryRangeMiles
        _dms.data("AutoTraderData", 43, 0, 0) = vehicle.BatteryCapacityKWH
        _dms.data("AutoTraderData", 44, 0, 0) = vehicle.BatteryUsableCapacityKWH
        _dms.data("AutoTraderData", 45, 0, 0) = vehicle.LengthMM
        _dms.data("AutoTraderData", 46, 0, 0) = vehicle.HeightMM
        _dms.data("AutoTraderData", 47, 0, 0) = vehicle.WidthMM
        _dms.data("AutoTraderData", 48, 0, 0) = vehicle.WheelbaseMM
        _dms.data("AutoTraderData", 49, 0, 0) = vehicle.MinimumKerbWeightKG
        _dms.data("AutoTraderData", 50, 0, 0) = vehicle.GrossVehicleWeightKG
        _dms.data("AutoTraderData", 51, 0, 0) = vehicle.BootSpaceSeatsUpLitres
        _dms.data("AutoTraderData", 52, 0, 0) = vehicle.BootSpaceSeatsDownLitres
        _dms.data("AutoTraderData", 53, 0, 0) = vehicle.InsuranceGroup
        _dms.data("AutoTraderData", 54, 0, 0) = vehicle.InsuranceSecurityCode
        _dms.data("AutoTraderData", 55, 0, 0) = vehicle.Oem?.EngineType
        _dms.data("AutoTraderData", 56, 0, 0) = vehicle.Oem?.EngineTechnology
        _dms.data("AutoTraderData", 57, 0, 0) = vehicle.Oem?.EngineMarketing
        _dms.data("AutoTraderData", 58, 0, 0) = vehicle.Oem?.EditionDescription
        _dms.data("AutoTraderData", 59, 0, 0) = vehicle.Colour
        _dms.data("AutoTraderData", 60, 0, 0) = vehicle.OwnershipCondition
        _dms.data("AutoTraderData", 65, 0, 0) = vehicle.Plate
        _dms.data("AutoTraderData", 66, 0, 0) = vehicle.YearOfManufacture
        _dms.data("AutoTraderData", 67, 0, 0) = vehicle.EngineNumber
        _dms.data("AutoTraderData", 72, 0, 0) = "3" 'vat flag always explict in navigator
        _dms.data("AutoTraderData", 78, 0, 0) = vehicle.ServiceHistory
        _dms.data("AutoTraderData", 86, 0, 0) = vehicle.PreviousOwners
        _dms.data("AutoTraderData", 87, 0, 0) = vehicle.InteriorCondition
        _dms.data("AutoTraderData", 88, 0, 0) = vehicle.BodyCondition
        _dms.data("AutoTraderData", 89, 0, 0) = vehicle.TyreCondition
        _dms.NoEvents = False
        _dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Writes MOT tests to attribute 90 as values 1, 2, 3… in list order. Each value holds six
    ''' subvalues: completed date, expiry date, result, odometer value, unit and test number.
    ''' BuildMotTestsReport reads them back in the same layout.
    ''' </summary>
    Private Sub BuildVehicleMotTestsDataRecord(motTestDataList As List(Of VehicleMotTestData))
        Dim index As Integer = 0
        For Each motTestData In motTestDataList
            index += 1
            _dms.dataDate("AutoTraderData", 90, index, 1) = motTestData?.CompletedDate.ToShortDateString()
            _dms.dataDate("AutoTraderData", 90, index, 2) = motTestData?.ExpiryDate
            _dms.data("AutoTraderData", 90, index, 3) = motTestData?.TestResult
            _dms.data("AutoTraderData", 90, index, 4) = motTestData?.OdometerValue
            _dms.data("AutoTraderData", 90, index, 5) = motTestData?.OdometerUnit
            _dms.data("AutoTraderData", 90, index, 6) = motTestData?.MotTestNumber
        Next
    End Sub

    ''' <summary>
    ''' Writes features to attribute 119 as values 1, 2, 3… with name, type, category, basic price
    ''' and VAT price in subvalues 1–5. Subvalue 7, the advertise flag read by BuildFeatures and
    ''' BuildFeaturesReport, is set to "1" only for "Standard" features.
    ''' </summary>
    Private Sub BuildVehicleFeaturesDataRecord(featuresList As List(Of VehicleFeature))
        Dim index As Integer = 0
        For Each vehicleFeature In featuresList
            index += 1
            _dms.data("AutoTraderData", 119, index, 1) = vehicleFeature.Name
            _dms.data("AutoTraderData", 119, index, 2) = vehicleFeature.Type
            _dms.data("AutoTraderData", 119, index, 3) = vehicleFeature.Category
            _dms.data("AutoTraderData", 119, index, 4) = vehicleFeature.BasicPrice
            _dms.data("AutoTraderData", 119, index, 5) = vehicleFeature.VatPrice
            If vehicleFeature.Type = "Standard" Then _dms.data("AutoTraderData", 119, index, 7) = "1"
        Next
    End Sub

    ''' <summary>
    ''' Deletes the feature at a 1-based value position in attribute 119. Row n of
    ''' BuildFeaturesReport corresponds to position n+1.
    ''' </summary>
    Sub RemoveFeature(selectedFeature As Integer)
        _dms.Delete("AutoTraderData", 119, selectedFeature, 0)
    End Sub
    ''' <summary>
    ''' Appends a feature after the last value in attribute 119 and flags the feature list as
    ''' changed, so BuildFeatures will run on the next post.
    ''' </summary>
    Sub AddUpgradedFeature(description As String, type As String, category As String, basicPrice As String, vatTotal As String)
        Dim featureLine As Integer = _dms.Dcount("AutoTraderData", 119) + 1
        _dms.data("AutoTraderData", 119, featureLine, 1) = description
        _dms.data("AutoTraderData", 119, featureLine, 2) = type
        _dms.data("AutoTraderData", 119, featureLine, 3) = category
        _dms.data("AutoTraderData", 119, featureLine, 4) = basicPrice
        _dms.data("AutoTraderData", 119, featureLine, 5) = vatTotal
        FeatureListChanged = True
    End Sub

#End Region

#Region "Post record to datasets"


    ''' <summary>
    ''' Builds the MOT grid from attribute 90, one row per value. Stored values are assigned into
    ''' typed DateTime and Integer columns, and a value that cannot convert to the column type makes
    ''' the assignment throw.
    ''' </summary>
    Function BuildMotTestsReport() As DataView

        Dim myDataSet As New DataSet
        Dim data As New DataView
        Dim myDataTable As DataTable

        myDataTable = myDataSet.Tables.Add("Data")
        With myDataTable
            .Columns.Add("Completed Date", GetType(DateTime))
            .Columns.Add("Expiry Date", GetType(DateTime))
            .Columns.Add("Test Result", GetType(String))
            .Columns.Add("Odomenter Value", GetType(Integer))
            .Columns.Add("Odomenter Unit", GetType(String))
            .Columns.Add("Mot Test Number", GetType(Integer))
            .BeginLoadData()
            Dim myDataRow As DataRow
            ' Iteration Loop
            Dim dcount As Integer = _dms.Dcount("AutoTraderData", 90)
            For index = 1 To dcount

                myDataRow = .NewRow

                myDataRow("Completed Date") = _dms.DataObject("AutoTraderData", 90, index, 1)
                myDataRow("Expiry Date") = _dms.DataObject("AutoTraderData", 90, index, 2)
                myDataRow("Test Result") = _dms.DataObject("AutoTraderData", 90, index, 3)
                myDataRow("Odomenter Value") = _dms.DataObject("AutoTraderData", 90, index, 4)
                myDataRow("Odomenter Unit") = _dms.DataObject("AutoTraderData", 90, index, 5)
                myDataRow("Mot Test Number") = _dms.DataObject("AutoTraderData", 90, index, 6)
                .Rows.Add(myDataRow)
            Next
            .AcceptChanges()
            .EndLoadData()
        End With

        Return myDataSet.Tables("Data").DefaultView
    End Function
    ''' <summary>
    ''' Builds the feature grid from attribute 119, one row per value in stored order. "Advertise?"
    ''' is True only when subvalue 7 is "1". Missing prices show as 0.
    ''' </summary>
    Function BuildFeaturesReport() As DataView

        Dim myDataSet As New DataSet
        Dim data As New DataView
        Dim myDataTable As DataTable

        myDataTable = myDataSet.Tables.Add("Data")

        With myDataTable
            .Columns.Add("Advertise?", GetType(Boolean))
            .Columns.Add("Name", GetType(String))
            .Columns.Add("Type", GetType(String))
            .Columns.Add("Category", GetType(String))
            .Columns.Add("Basic Price", GetType(Single))
            .Columns.Add("Vat Price", GetType(Single))
            .BeginLoadData()
            Dim myDataRow As DataRow
            ' Iteration Loop
            Dim dcount As Integer = _dms.Dcount("AutoTraderData", 119)
            For index = 1 To dcount
                myDataRow = .NewRow
                Dim basicPrice As Object = _dms.DataSingleObject("AutoTraderData", 119, index, 4)
                Dim vatPrice As Object = _dms.DataSingleObject("AutoTraderData", 119, index, 5)
                If IsNothing(basicPrice) Then basicPrice = 0
                If IsNothing(vatPrice) Then vatPrice = 0
                myDataRow("Advertise?") = IIf(_dms.data("AutoTraderData", 119, index, 7) = "1", True, False)
                myDataRow("Name") = _dms.DataObject("AutoTraderData", 119, index, 1)
                myDataRow("Type") = _dms.DataObject("AutoTraderData", 119, index, 2)
                myDataRow("Category") = _dms.DataObject("AutoTraderData", 119, index, 3)
                myDataRow("Basic Price") = basicPrice
                myDataRow("Vat Price") = vatPrice
                .Rows.Add(myDataRow)
            Next
            .AcceptChanges()
            .EndLoadData()
        End With

        Return myDataSet.Tables("Data").DefaultView
    End Function
    ''' <summary>
    ''' Rebuilds "AutoTraderData" from an AutoTrader advert. It clears or creates the record, writes
    ''' StockId, the user number and the current date and time, then writes each advert section that
    ''' is present.
    ''' </summary>
    Private Sub BuildVehicleDataRecordFromAdvert(vehicleAdvert As VehicleAdvert, userNo As String)
        If _dms.RecordExists("AutoTraderData") Then
            _dms.Record("AutoTraderData").StringVal = String.Empty
        Else
            _dms.CreateRecordOnly("AutoTraderData")
        End If
        _dms.data("AutoTraderData", 1, 0, 0) = StockId
        _dms.data("AutoTraderData", 5, 0, 0) = userNo
        _dms.data("AutoTraderData", 6, 0, 0) = clsDmsData.Date
        _dms.data("AutoTraderData", 7, 0, 0) = clsDmsData.Time
        If Not IsNothing(vehicleAdvert.Vehicle) Then BuildVehicleDataRecord(vehicleAdvert.Vehicle)
        If Not IsNothing(vehicleAdvert.Features) Then BuildVehicleFeaturesDataRecord(vehicleAdvert.Features)
        If Not IsNothing(vehicleAdvert.Metadata) Then BuildMedatadataRecordFromAdvert(vehicleAdvert.Metadata)
        If Not IsNothing(vehicleAdvert.Media) Then BuildMediaRecordFromAdvert(vehicleAdvert.Media)
        If Not IsNothing(vehicleAdvert.Adverts) Then BuildAdvertRecordFromAdvert(vehicleAdvert.Adverts)
    End Sub

    ''' <summary>
    ''' Copies prices and retail advert fields into attributes 64, 101 and 109–117. The prices are
    ''' written through datamr2 rather than data. The AutoTrader publish status goes into attribute
    ''' 120.
    ''' </summary>
    Private Sub BuildAdvertRecordFromAdvert(advert As Adverts)

        _dms.datamr2("AutoTraderData", 64, 0, 0) = advert.ForecourtPrice?.AmountGBP
        _dms.datamr2("AutoTraderData", 101, 0, 0) = advert.PurchasePrice?.AmountGBP
        _dms.data("AutoTraderData", 120, 0, 0) = advert.RetailAdverts?.AutotraderAdvert?.Status
        _dms.data("AutoTraderData", 109, 0, 0) = advert.RetailAdverts?.AttentionGrabber
        _dms.data("AutoTraderData", 110, 0, 0) = advert.RetailAdverts?.Description
        _dms.DataBoolean("AutoTraderData", 111, 0, 0) = advert.RetailAdverts?.DisplayOptions?.ExcludeMot
        _dms.DataBoolean("AutoTraderData", 112, 0, 0) = advert.RetailAdverts?.DisplayOptions?.ExcludeWarranty
        _dms.DataBoolean("AutoTraderData", 113, 0, 0) = advert.RetailAdverts?.DisplayOptions?.ExcludeTyreCondition
        _dms.DataBoolean("AutoTraderData", 114, 0, 0) = advert.RetailAdverts?.DisplayOptions?.ExcludeBodyCondition
        _dms.DataBoolean("AutoTraderData", 115, 0, 0) = advert.RetailAdverts?.DisplayOptions?.ExcludeInteriorDetails
        _dms.DataBoolean("AutoTraderData", 116, 0, 0) = advert.RetailAdverts?.DisplayOptions?.ExcludePreviousOwners
        _dms.DataBoolean("AutoTraderData", 117, 0, 0) = advert.RetailAdverts?.DisplayOptions?.ExcludeStrapline
    End Sub

    ''' <summary>
    ''' Stores the video URL in attribute 77 and writes each image's Href into subvalue 2 of
    ''' attribute 76, at positions 1, 2, 3… in the order received.
    ''' </summary>
    Private Sub BuildMediaRecordFromAdvert(media As Media)
        _dms.data("AutoTraderData", 77, 0, 0) = media.VideoUrl
        Dim index = 1
        For Each image In media.Images
            _dms.data("AutoTraderData", 76, index, 2) = image.Href
            index += 1
        Next
    End Sub

    ''' <summary>
    ''' Stores the forecourt date (100), the AutoTrader stock id (121) and the search id (2). The
    ''' lifecycle state is converted back to its code for attribute 61.
    ''' </summary>
    Private Sub BuildMedatadataRecordFromAdvert(metadata As Metadata)
        _dms.data("AutoTraderData", 100, 0, 0) = metadata.DateOnForecourt
        _dms.data("AutoTraderData", 121, 0, 0) = metadata.StockId
        _dms.data("AutoTraderData", 2, 0, 0) = metadata.SearchId
        _dms.data("AutoTraderData", 61, 0, 0) = BuildLifeCycleStateFromAdvert(metadata.LifecycleState)
    End Sub


    ''' <summary>
    ''' Inverse of BuildLifeCycleState. AutoTrader state names become codes "0"–"4", and unknown
    ''' names give Nothing.
    ''' </summary>
    Private Function BuildLifeCycleStateFromAdvert(lifeCycleState As String) As String
        Select Case lifeCycleState
            Case "DUE_IN"
                Return "0"
            Case "FORECOURT"
                Return "1"
            Case "SALE_IN_PROGRESS"
                Return "2"
            Case "WASTEBIN"
                Return "3"
            Case "DELETED"
                Return "4"
            Case Else
                Return Nothing
        End Select

    End Function
#End Region


    ''' <summary>
    ''' Saves the whole working record through the save program. This is an Async Sub, so callers
    ''' cannot await it, and the save may still be running when the call returns.
    ''' </summary>
    Public Async Sub SetAutoTraderAdvert()
        Dim x As String() = _dms.Record("AutoTraderData").StringVal.Split(DorleVo.clsDmsData.AM)
        Await _dms.CallProgAsync("WIN.VEHICLE.AUTOTRADER.ADVERT.SAVE", _dms.Record("AutoTraderData"))
    End Sub

    ''' <summary>
    ''' Loads the stored advert, then requests vehicle data with all five option flags False. On
    ''' success, it writes the data into the record. There is no Return statement, so the task's
    ''' result is Nothing.
    ''' </summary>
    Public Async Function GetBaseVehicleData(registrationNumber As String) As Task(Of Object)
        Me.GetAutoTraderAdvert()
        Dim taskResponse = _atStockManagement.GetVehicleDataAsync(registrationNumber, False, False, False, False, False)
        Dim response As ResponseWrapper(Of VehicleData) = Await taskResponse
        Me.IsCallSuccessful = response.IsSuccess
        If Me.IsCallSuccessful Then
            BuildVehicleAdvertRecord(response.Data)
        End If
    End Function

    ''' <summary>
    ''' Same as GetBaseVehicleData, but the second flag asks for standard features. On success it
    ''' returns the feature grid, and on failure it returns the API message.
    ''' </summary>
    Public Async Function GetVehicleDataWithStandardFeatures(registrationNumber As String) As Task(Of AutoTraderGenericResponse)
        Dim resp As New AutoTraderGenericResponse
        Me.GetAutoTraderAdvert()
        Dim taskResponse = _atStockManagement.GetVehicleDataAsync(registrationNumber, False, True, False, False, False)
        Dim response As ResponseWrapper(Of VehicleData) = Await taskResponse
        Me.IsCallSuccessful = response.IsSuccess
        If response.IsSuccess Then
            resp.IsSuccessfull = True
            BuildVehicleAdvertRecord(response.Data)
            resp.DataView = Me.BuildFeaturesReport
        Else
            resp.IsSuccessfull = False
            resp.Message = response.Message
        End If
        Return resp
    End Function


    ''' <summary>
    ''' Same pattern, with the first flag asking for MOT tests. On success it returns the MOT grid
    ''' built from attribute 90.
    ''' </summary>
    Public Async Function GetVehicleDataWithMotTests(registrationNumber As String) As Task(Of AutoTraderGenericResponse)
        Dim resp As New AutoTraderGenericResponse
        Me.GetAutoTraderAdvert()
        Dim taskResponse = _atStockManagement.GetVehicleDataAsync(registrationNumber, True, False, False, False, False)
        Dim response As ResponseWrapper(Of VehicleData) = Await taskResponse
        Me.IsCallSuccessful = response.IsSuccess
        If response.IsSuccess Then
            resp.IsSuccessfull = True
            BuildVehicleAdvertRecord(response.Data)
            resp.DataView = Me.BuildMotTestsReport
        Else
            resp.IsSuccessfull = False
            resp.Message = response.Message
        End If
        Return resp
    End Function

    ''' <summary>
    ''' Uploads every picture in attribute 76 that has no id in subvalue 2 yet, and stores the
    ''' returned ImageId there. Pictures that already have an id are skipped, so repeated calls
    ''' upload only what is still missing.
    ''' </summary>
    Private Async Function PostVehicleImages() As Task(Of PostAdvertResult)
        Dim postAdvertResult = New PostAdvertResult
        Dim dCount As Integer = _dms.Dcount("AutoTraderData", 76)
        For index = 1 To dCount
            If _dms.data("AutoTraderData", 76, index, 2) <> String.Empty Then Continue For
            ImageListChanged = True
            ' The file number is the position minus one, so value 3 uploads "<prefix>_2.jpg".
            Dim fileName = $"{StockId.Split("."c)(0)}_{index - 1}.jpg"
            Using stream = New System.IO.MemoryStream()
                Dim result As Byte() = _dms.ReadFile(IO.Path.Combine(FolderHelper.ServerImagesDirectory, fileName))
                ' A file that cannot be read ends the loop, and the method still reports
                ' Successful.
                If IsNothing(result) Then Exit For
                If result.Length = 0 Then Continue For

                Dim taskResponse = _atStockManagement.PostImageAsync(fileName, result)
                Dim response As ResponseWrapper(Of Image) = Await taskResponse
                If response.IsSuccess Then
                    _dms.data("AutoTraderData", 76, index, 2) = response.Data.ImageId
                Else
                    ' The first failed upload stops the loop and returns its message. Ids stored
                    ' for earlier pictures are kept in the record.
                    postAdvertResult.Status = PostAdvertStatus.Unsucessful
                    postAdvertResult.Message = response.Message
                    Return postAdvertResult
                End If
            End Using

        Next
        postAdvertResult.Status = PostAdvertStatus.Successful
        Return postAdvertResult
    End Function

    ''' <summary>
    ''' Uploads pending pictures first and stops if any upload fails. A new advert is created only
    ''' when attribute 121 holds no AutoTrader stock id. For an existing advert, the method returns
    ''' Successful when there are changes and NoUpdate when there are none, without calling
    ''' UpdateAdvert either way.
    ''' </summary>
    Public Async Function PostVehicleAdvert() As Task(Of PostAdvertResult)
        Dim postAdvertResult = New PostAdvertResult
        postAdvertResult = Await PostVehicleImages()
        If postAdvertResult.Status = PostAdvertStatus.Unsucessful Then Return postAdvertResult
        Dim verifyNewAdvertOrUpdate As Boolean = True
        ' Filled only on the create path. The existing-advert path returns before this response is
        ' read.
        Dim response As New ResponseWrapper(Of VehicleAdvert)
        If _dms.data("AutoTraderData", 121).IsNullOrEmpty Then
            'We don't have an AutoTrader stock ID, so this is a new advert
            response = Await CreateAdvert()
        Else
            If (_dms.RecordExists("mod_AutoTraderData")) Or Me.ImageListChanged Or Me.FeatureListChanged Then
                'we have an advert and found data changes
                postAdvertResult.Status = PostAdvertStatus.Successful
                Return postAdvertResult
            End If
            verifyNewAdvertOrUpdate = False
        End If
        If Not verifyNewAdvertOrUpdate Then
            postAdvertResult.Status = PostAdvertStatus.NoUpdate
            Return postAdvertResult
        End If
        Me.DeleteModRecord()
        ' After a successful create, the returned search id and stock id are stored in attributes
        ' 2 and 121, and the status is set to PUBLISHED. The next post then follows the
        ' existing-advert path.
        If response.IsSuccess Then
            'set search ID, advert status and stock ID in data set
            _dms.data("AutoTraderData", 2, 0, 0) = response.Data.Metadata.SearchId
            _dms.data("AutoTraderData", 120, 0, 0) = "PUBLISHED"
            _dms.data("AutoTraderData", 121, 0, 0) = response.Data.Metadata.StockId
            postAdvertResult.Status = PostAdvertStatus.Successful
        Else
            postAdvertResult.Status = PostAdvertStatus.Unsucessful
            postAdvertResult.Message = response.Message
        End If
        Return postAdvertResult
    End Function

    ''' <summary>
    ''' Posts the full payload built by BuildVehicleAdvert for a new advert.
    ''' </summary>
    Public Async Function CreateAdvert() As Task(Of ResponseWrapper(Of VehicleAdvert))
        Dim taskResponse = _atStockManagement.PostAdvertAsync(BuildVehicleAdvert())
        Return Await taskResponse
    End Function

    ''' <summary>
    ''' Patches the advert whose AutoTrader stock id is in attribute 121, using the reduced update
    ''' payload.
    ''' </summary>
    Public Async Function UpdateAdvert() As Task(Of ResponseWrapper(Of VehicleAdvert))
        Dim taskResponse = _atStockManagement.PatchAdvertAsync(_dms.data("AutoTraderData", 121), BuildVehicleAdvert(True))
        Return Await taskResponse
    End Function

    ''' <summary>
    ''' Runs a public search for the same derivative, or for the same make and model, and returns
    ''' the competitor grid or the API message.
    ''' </summary>
    Public Async Function SearchSimilarVehicles() As Task(Of AutoTraderGenericResponse)
        Dim autoTraderResponse As New AutoTraderGenericResponse
        Dim response As New ResponseWrapper(Of VehicleAdvertSearchResult)
        Dim taskResponse = _atStockManagement.GetAdvertAsync(BuildPublicSearchParameters())
        response = Await taskResponse
        If response.IsSuccess Then
            autoTraderResponse.IsSuccessfull = True
            autoTraderResponse.DataView = BuildSimilarVehiclesReport(response.Data.Results)
        Else
            autoTraderResponse.IsSuccessfull = False
            autoTraderResponse.Message = response.Message
        End If
        Return autoTraderResponse
    End Function

    ''' <summary>
    ''' Fetches one page of up to 200 of this dealer's adverts. On success, it returns the total
    ''' result count along with the grid, so callers can page through the results.
    ''' </summary>
    Public Async Function GetMyAdvertsFromAutoTrader(Optional pageNo As Integer = 1) As Task(Of AutoTraderGenericResponse)
        Dim autoTraderResponse As New AutoTraderGenericResponse
        Dim response As New ResponseWrapper(Of VehicleAdvertSearchResult)
        Dim taskResponse = _atStockManagement.GetAdvertAsync(BuildAdvertSearchParameters(pageNo))
        response = Await taskResponse
        If response.IsSuccess Then
            autoTraderResponse.IsSuccessfull = True
            autoTraderResponse.TotalResults = response.Data.TotalResults.Value
            autoTraderResponse.DataView = BuildMyAdvertsReport(response.Data.Results)
        Else
            autoTraderResponse.IsSuccessfull = False
            autoTraderResponse.Message = response.Message
        End If
        Return autoTraderResponse
    End Function
    ''' <summary>
    ''' Looks up a single advert of this advertiser by its search id.
    ''' </summary>
    Public Async Function GetMyAdvertFromAutoTrader(autoTraderSearchId As String) As Task(Of ResponseWrapper(Of VehicleAdvertSearchResult))
        Dim taskResponse = _atStockManagement.GetAdvertAsync(BuildAdvertSearchParameters(1, autoTraderSearchId))
        Return Await taskResponse
    End Function

    ''' <summary>
    ''' Reconciles one AutoTrader advert with DMS stock. If no stock id is given, it finds the
    ''' vehicle by registration or creates it, then sends the new external stock id to AutoTrader.
    ''' Otherwise it loads the stored record and patches AutoTrader with what differs, then
    ''' overwrites the local record from the advert. In every successful case, the record is then
    ''' saved.
    ''' </summary>
    Public Async Function SyncAutoTraderData(stockId As String, autoTraderSearchId As String, registrationNo As String, autoTraderStockId As String, userNo As String, branchNo As String) As Task(Of AutoTraderGenericResponse)
        Dim autoTraderResponse As New AutoTraderGenericResponse
        Dim response = Await GetMyAdvertFromAutoTrader(autoTraderSearchId)
        Dim vehicleCreated As Boolean = False
        Dim advert As VehicleAdvert
        If response.IsSuccess Then
            ' First throws if the search returns no results.
            advert = response.Data.Results.First
            If stockId = String.Empty Then
                If registrationNo = "" Then
                    ' With neither a stock id nor a registration, the function exits without a
                    ' response object, so the task's result is Nothing.
                    Exit Function
                End If
                If VehicleExistInNavigator(registrationNo) = False Then
                    CreateVehicleStock(registrationNo, userNo, branchNo)
                    vehicleCreated = True
                    BuildVehicleDataRecordFromAdvert(advert, userNo)
                Else
                    GetAutoTraderAdvert()
                End If
            Else
                ' The parameter shares the property's name, so Me is needed to reach the property.
                Me.StockId = stockId
                GetAutoTraderAdvert()
            End If
            If Not vehicleCreated Then
                Dim updateResponse = Await UpdateAdvertFromSync(advert, autoTraderStockId)
                autoTraderResponse.IsSuccessfull = updateResponse.IsSuccess
                autoTraderResponse.Message = updateResponse.Message
            Else
                Dim externalIdResponse = Await UpdateAdvertsExternalStockId(autoTraderStockId)
                autoTraderResponse.IsSuccessfull = externalIdResponse.IsSuccess
                autoTraderResponse.Message = externalIdResponse.Message
            End If
            If Not vehicleCreated Then
                ' This runs after the patch, so UpdateAdvertFromSync compares the advert against
                ' the stored DMS values before they are overwritten with the advert's values.
                BuildVehicleDataRecordFromAdvert(advert, userNo)
            End If
            ' Not awaited, so the save can still be running when this function returns.
            SetAutoTraderAdvert()

        Else
            autoTraderResponse.IsSuccessfull = False
            autoTraderResponse.Message = response.Message
        End If
        Return autoTraderResponse
    End Function


    ''' <summary>
    ''' Builds a patch containing only the fields where the DMS differs from the advert: lifecycle
    ''' state, forecourt price, mileage and external stock id. If none differ, it returns success
    ''' without calling the API.
    ''' </summary>
    Public Async Function UpdateAdvertFromSync(vehicleAdvert As VehicleAdvert, autoTraderStockId As String) As Task(Of ResponseWrapper(Of VehicleAdvert))
        Dim response = New ResponseWrapper(Of VehicleAdvert)
        Dim mod_Advert As New VehicleAdvert
        Dim externalIdChanged As Boolean = False
        Dim lifeCycleState As String = BuildLifeCycleState(_dms.DataObject("AutoTraderData", 61))
        ' Sent only when the stored lifecycle state is known and differs from the advert's state.
        If vehicleAdvert.Metadata?.LifecycleState <> lifeCycleState And Not lifeCycleState.IsNullOrEmpty Then mod_Advert.Metadata = New Metadata With {.LifecycleState = lifeCycleState}
        Dim forecourtPrice As Nullable(Of Integer) = _dms.DataNumericObject("AutoTraderData", 64)
        If Not IsNothing(forecourtPrice) Then

            If forecourtPrice > 0 Then
                ' Converted as in BuildAdverts. For example, a stored 1299500 becomes 12995, which
                ' is compared with the advert's price.
                forecourtPrice = (CDbl(forecourtPrice) / 100)
            End If
        End If
        If (Not IsNothing(vehicleAdvert.Adverts?.ForecourtPrice?.AmountGBP)) And (Not IsNothing(forecourtPrice)) Then
            ' A new price goes out only when it differs from the advert's price and is above 75.
            ' For example, a stored 7500 gives 75, which is never sent. The same amount is used
            ' for the forecourt, supplied and total prices.
            If (vehicleAdvert.Adverts?.ForecourtPrice?.AmountGBP <> forecourtPrice) And (forecourtPrice > 75) Then
                mod_Advert.Adverts = New Adverts With {.ForecourtPrice = New ForeCourtPrice With {.AmountGBP = forecourtPrice},
                                                       .RetailAdverts = New RetailAdverts With {.suppliedPrice = New Price With {.AmountGBP = forecourtPrice},
                                                                                                .totalPrice = New Price With {.AmountGBP = forecourtPrice}}}
            End If
        End If
        ' Mileage is compared only when both sides hold a value, and attribute 62 is then sent as
        ' read.
        If (Not IsNothing(vehicleAdvert.Vehicle?.OdometerReadingMiles)) And (Not _dms.data("AutoTraderData", 62).IsNullOrEmpty()) Then
            If vehicleAdvert.Vehicle?.OdometerReadingMiles <> _dms.datanumeric("AutoTraderData", 62) Then
                mod_Advert.Vehicle = New Plugins.Master.AutoTrader.API.Vehicle With {.OdometerReadingMiles = _dms.datanumeric("AutoTraderData", 62)}
            End If
        End If
        If vehicleAdvert.Metadata?.ExternalStockId <> Me.StockId Then
            'existing record, different stock Id, update the external stock id in the advert
            externalIdChanged = True
            If IsNothing(mod_Advert.Metadata) Then
                mod_Advert.Metadata = New Metadata With {.ExternalStockId = Me.StockId}
            Else
                mod_Advert.Metadata.ExternalStockId = Me.StockId
            End If
        End If
        ' The external-id change is tracked by its own flag, because the metadata may carry only
        ' ExternalStockId and no lifecycle state.
        If IsNothing(mod_Advert.Vehicle?.OdometerReadingMiles) And
           IsNothing(mod_Advert.Adverts?.ForecourtPrice?.AmountGBP) And
           IsNothing(mod_Advert.Metadata?.LifecycleState) And
           Not externalIdChanged Then
            response.IsSuccess = True
            Return response
        End If
        Dim taskResponse = _atStockManagement.PatchAdvertAsync(autoTraderStockId, mod_Advert)
        response = Await taskResponse
        Return response
    End Function

    ''' <summary>
    ''' Patches only the advert's external stock id, setting it to the current StockId. It is used
    ''' right after a new stock record has been created in SyncAutoTraderData.
    ''' </summary>
    Public Async Function UpdateAdvertsExternalStockId(autoTraderStockId As String) As Task(Of ResponseWrapper(Of VehicleAdvert))
        Dim mod_Advert As New VehicleAdvert With {.Metadata = New Metadata With {.ExternalStockId = Me.StockId}}
        Dim taskResponse = _atStockManagement.PatchAdvertAsync(autoTraderStockId, mod_Advert)
        Return Await taskResponse
    End Function

End Class
