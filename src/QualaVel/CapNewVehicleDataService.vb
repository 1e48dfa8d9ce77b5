' Fetches new-vehicle data from the CAP HPI client, turns the returned XML nodes into model
' objects, and copies them into records held by the shared data context or into a DataView of
' options. The constructor first reads the credentials record and then builds the client from it.
' Each Get method returns an OperationResult whose Data is passed by the caller to the matching
' public Build method. Those methods fill numbered fields of the "capNvd" record, which
' SaveNewVehicleDataOnDatabase then sends to a server program whose reply decides success.
Imports System.IO
Imports System.Xml.Serialization
Imports DorleVo
Imports DmsObjects
Imports Navigator.Common
Imports Plugins.Master.CAP_HPI.Common
Imports Plugins.Master.CAP_HPI.New_Vehicle_Data.Models
Imports Plugins.Master.CAP_HPI.New_Vehicle_Data.Services

''' <summary>
''' Provides service methods for retrieving new vehicle data from the CAP HPI service.
''' Handles operations such as building vehicle options, technical data, and colour
''' records, and a vehicle options report.
''' </summary>
Public Class CapNewVehicleDataService
    Implements IDisposable

    ''' <summary>
    ''' Initializes a new instance of the <see cref="CapNewVehicleDataService"/> class.
    ''' Sets up credentials and prepares the CAP service for use.
    ''' </summary>
    ''' <param name="solrifen">The SOLRIFEN data context.</param>
    ''' <param name="user">The current user.</param>
    Public Sub New(solrifen As clsDmsData, user As User)
        _solrifen = solrifen
        _user = user

        ' The order matters: InitializeCapService reads fields 5, 6 and 7 of the capSettings
        ' record, which only exist after GetCapHpiCredentials has loaded it.
        GetCapHpiCredentials()
        InitializeCapService()

    End Sub

    ''' <summary>
    ''' Shared data context that every method here reads or writes; the records capSettings, capNvd,
    ''' capOptions and capNvdResult all live in it.
    ''' </summary>
    Private ReadOnly _solrifen As clsDmsData
    Private ReadOnly _user As User

    ''' <summary>
    ''' Assigned once in the constructor; all three Get methods go through this client.
    ''' </summary>
    Private _capService As CapHpiNewVehicleDataService

    Private Sub GetCapHpiCredentials()
        ' Loads the CAP.CREDENTIALS item of PARAMETERS into a record named capSettings: field 5 is
        ' used as the service base address, 6 as the subscriber id and 7 as the password.
        _solrifen.createrecord("capSettings", "PARAMETERS", "CAP.CREDENTIALS", clsDmsData.ReadAction.Read)

        ' When field 5 is empty, a default base address is placed in the record so the client
        ' never gets an empty one; this code only sets it in memory and writes nothing back.
        If String.IsNullOrEmpty(_solrifen.get_data("capSettings", 5, 0, 0)) Then _solrifen.set_data("capSettings", 5, 0, 0, "https://services.example/api/")
    End Sub

    Private Sub InitializeCapService()
        ' Keeps the first dot-separated label of the server name, e.g. "db01.corp.local" gives
        ' "db01"; a name with no dots is used whole.
        Dim _serverName = _solrifen.ServerName.Split(CChar(".")).First

        ' CInt on field 6 throws when the subscriber id is empty or not numeric, so in that case
        ' the constructor fails.
        Dim credentials As New CapCredentials With
            {
                .SubscriberId = CInt(_solrifen.get_data("capSettings", 6, 0, 0)),
                .Password = _solrifen.get_data("capSettings", 7, 0, 0)
            }

        _capService = New CapHpiNewVehicleDataService(credentials, _solrifen.get_data("capSettings", 5, 0, 0), _serverName)
    End Sub

    ''' <summary>
    ''' The nodes are wrapped in one Returned_DataSet root after an XML declaration so XmlSerializer
    ''' sees a single document; String.Concat joins each element's XML text, and an empty list gives
    ''' an empty root.
    ''' </summary>
    Private Function BuildNewVehicleOptionsBundle(nodes As List(Of Xml.Linq.XElement)) As NVDBundle
        Dim xmlSerializer As New XmlSerializer(GetType(NvdOptionBundleTable))

        Dim xmlString As String = String.Concat("<?xml version=""1.0"" encoding=""utf-8"" ?>",
                                        "<Returned_DataSet>",
                                        String.Concat(nodes),
                                        "</Returned_DataSet>")

        Using reader As TextReader = New StringReader(xmlString)
            Dim result = TryCast(xmlSerializer.Deserialize(reader), NvdOptionBundleTable)
            ' The null-conditional gives Nothing when the document has no diffgram part.
            Return result.Diffgram?.NVDBundle
        End Using
    End Function

    ''' <summary>
    ''' Uses the same wrapping as the options bundle but maps the document to the technical-data
    ''' table and copies its rows into a new list.
    ''' </summary>
    Private Function BuildNewVehicleTechnicalData(nodes As List(Of Xml.Linq.XElement)) As List(Of TechnicalDataTech)
        Dim xmlSerializer As New XmlSerializer(GetType(NvdTechnicalDataTable))

        Dim xmlString As String = String.Concat("<?xml version=""1.0"" encoding=""utf-8"" ?>",
                                        "<Returned_DataSet>",
                                        String.Concat(nodes),
                                        "</Returned_DataSet>")

        Using reader As TextReader = New StringReader(xmlString)
            Dim result = TryCast(xmlSerializer.Deserialize(reader), NvdTechnicalDataTable)
            Return result.Diffgram?.TechnicalData.ToList
        End Using
    End Function

    ''' <summary>
    ''' Uses the same wrapping again, mapped to the colour and trim table.
    ''' </summary>
    Private Function BuildNewVehicleColours(nodes As List(Of Xml.Linq.XElement)) As ColourTrimLinks
        Dim xmlSerializer As New XmlSerializer(GetType(NvdColourTrimLinksTable))

        Dim xmlString As String = String.Concat("<?xml version=""1.0"" encoding=""utf-8"" ?>",
                                        "<Returned_DataSet>",
                                        String.Concat(nodes),
                                        "</Returned_DataSet>")

        Using reader As TextReader = New StringReader(xmlString)
            Dim result = TryCast(xmlSerializer.Deserialize(reader), NvdColourTrimLinksTable)
            Return result.Diffgram?.ColourTrimLinks
        End Using
    End Function

    ''' <summary>
    ''' Fills capNvd in fixed field ranges: descriptions in field 1, options in 2 to 8,
    ''' relationships in 9 to 13 and packs in 14 to 15. Colours (16 to 17) and technical data (18 to
    ''' 21) come from their own public methods. Each section is skipped when its collection is
    ''' Nothing.
    ''' </summary>
    Public Sub BuildVehicleBundleRecord(nvdBundle As NVDBundle)
        BuildVehicleDescriptionRecord(nvdBundle)
        BuildVehicleOptionsRecord(nvdBundle)
        BuildVehicleReleationshipsRecord(nvdBundle)
        BuildVehiclePacksRecord(nvdBundle)
    End Sub

    ''' <summary>
    ''' Stores all description values in field 1, at positions 1 to 10.
    ''' </summary>
    Private Sub BuildVehicleDescriptionRecord(nvdBundle As NVDBundle)
        If nvdBundle.Descriptions Is Nothing Then Return

        _solrifen.set_data("capNvd", 1, 1, 0, nvdBundle.Descriptions.Manufacturer)
        _solrifen.set_data("capNvd", 1, 2, 0, nvdBundle.Descriptions.Model)
        _solrifen.set_data("capNvd", 1, 3, 0, nvdBundle.Descriptions.Derivatives)

        _solrifen.set_data("capNvd", 1, 4, 0, CStr(nvdBundle.Descriptions.ModelId))
        _solrifen.set_data("capNvd", 1, 5, 0, CStr(nvdBundle.Descriptions.ModelCode))
        _solrifen.set_data("capNvd", 1, 6, 0, CStr(nvdBundle.Descriptions.YearModelIntroduced))
        ' Only the year of the introduction date is kept.
        _solrifen.set_data("capNvd", 1, 7, 0, CStr(nvdBundle.Descriptions.DateDerivativeIntroduced.Year))

        ' "N2" gives two decimals with group separators in the current culture, e.g. 12345.6
        ' becomes "12,345.60" under en-GB.
        _solrifen.set_datamr2("capNvd", 1, 8, 0, nvdBundle.Descriptions?.Pr_Basic.ToString("N2"))
        _solrifen.set_datamr2("capNvd", 1, 9, 0, nvdBundle.Descriptions?.Pr_VAT.ToString("N2"))
        _solrifen.set_datamr2("capNvd", 1, 10, 0, nvdBundle.Descriptions?.AdditionalCosts.ToString("N2"))
    End Sub

    Private Sub BuildVehicleOptionsRecord(nvdBundle As NVDBundle)
        If nvdBundle.Options Is Nothing Then Return

        ' The counter is 1-based and shared across fields 2 to 8, so the nth option's code, type,
        ' description, flags and prices all sit at position n and stay aligned.
        Dim counter = 0
        For Each bundle In nvdBundle.Options
            counter += 1

            ' Field 2 gets "0" at every option position; nothing else in this code writes that
            ' field.
            _solrifen.set_data("capNvd", 2, counter, 0, "0")
            _solrifen.set_data("capNvd", 3, counter, 0, CStr(bundle.Code))
            _solrifen.set_data("capNvd", 4, counter, 0, bundle.Type)
            _solrifen.set_data("capNvd", 5, counter, 0, bundle.Description)
            ' CStr on a Boolean stores "True" or "False".
            _solrifen.set_data("capNvd", 6, counter, 0, CStr(bundle.IsDefault))

            _solrifen.set_datamr2("capNvd", 7, counter, 0, bundle.NetPrice.ToString("N2"))
            _solrifen.set_datamr2("capNvd", 8, counter, 0, bundle.VatPrice.ToString("N2"))
        Next
    End Sub

    Private Sub BuildVehicleReleationshipsRecord(nvdBundle As NVDBundle)
        If nvdBundle.Relationships Is Nothing Then Return

        ' Same position scheme as the options: relationship n fills position n of each of fields 9
        ' to 13.
        Dim counter = 0
        For Each relationships In nvdBundle.Relationships
            counter += 1

            _solrifen.set_data("capNvd", 9, counter, 0, CStr(relationships.RI_RuleCode))
            _solrifen.set_data("capNvd", 10, counter, 0, CStr(relationships.RI_OptionCode))
            _solrifen.set_data("capNvd", 11, counter, 0, relationships.RI_IsPrimary)
            _solrifen.set_data("capNvd", 12, counter, 0, relationships.RR_RuleType)
            _solrifen.set_data("capNvd", 13, counter, 0, relationships.Do_Description)
        Next

    End Sub

    Private Sub BuildVehiclePacksRecord(nvdBundle As NVDBundle)
        If nvdBundle.Packs Is Nothing Then Return

        ' Pack n writes its code and description at position n of fields 14 and 15.
        Dim counter = 0
        For Each pack In nvdBundle.Packs
            counter += 1

            _solrifen.set_data("capNvd", 14, counter, 0, CStr(pack.PP_PackCode))
            _solrifen.set_data("capNvd", 15, counter, 0, pack.Do_Description)
        Next

    End Sub

    ''' <summary>
    ''' A Nothing table returns at once; otherwise each colour's code and description go to the same
    ''' position of fields 16 and 17.
    ''' </summary>
    Public Sub BuildVehicleColourRecord(colourTable As ColourTrimLinks)
        If colourTable Is Nothing Then Return

        Dim counter = 0
        For Each colours In colourTable.Colours
            counter += 1

            _solrifen.set_data("capNvd", 16, counter, 0, CStr(colours.Code))
            _solrifen.set_data("capNvd", 17, counter, 0, CStr(colours.Description))
        Next
    End Sub

    ''' <summary>
    ''' A Nothing list leaves fields 18 to 21 untouched. Only positions 1 to the list count are
    ''' written, and nothing here clears positions beyond them.
    ''' </summary>
    Public Sub BuildVehicleTechnicalDataRecord(techDataList As List(Of TechnicalDataTech))

        If techDataList IsNot Nothing Then
            Dim counter = 0
            For Each techData In techDataList
                counter += 1
                _solrifen.set_data("capNvd", 18, counter, 0, CStr(techData.Code))
                _solrifen.set_data("capNvd", 19, counter, 0, CStr(techData.Description))
                _solrifen.set_data("capNvd", 20, counter, 0, CStr(techData.Type))
                _solrifen.set_data("capNvd", 21, counter, 0, CStr(techData.Value))
            Next
        End If


    End Sub

    ''' <summary>
    ''' Only default options are copied, into field 1 of capOptions, using the counter as the third
    ''' index. For example, options A (default), B (not default) and C (default) put A at 1 and C at
    ''' 2.
    ''' </summary>
    Public Sub BuildVehicleOptionsOnlyRecord(nvdBundle As NVDBundle)
        If nvdBundle.Options Is Nothing Then Return

        Dim counter = 0
        For Each bundle In nvdBundle.Options

            If Not bundle.IsDefault Then Continue For

            counter += 1

            _solrifen.set_data("capOptions", 1, 1, counter, bundle.Description)

        Next

    End Sub

    ''' <summary>
    ''' Builds a one-table DataSet whose Selected column starts equal to Default, so default options
    ''' appear preselected; prices are stored as formatted strings. If Options is Nothing, an empty
    ''' view with all the columns is returned.
    ''' </summary>
    Public Function BuildCapVehicleOptionsReport(optionBundle As NVDBundle) As DataView
        Dim ds As New DataSet
        Dim result As New DataView
        Dim dt As DataTable
        dt = ds.Tables.Add("Data")
        With dt
            .Columns.Add("Selected", GetType(Boolean))
            .Columns.Add("Code", GetType(String))
            .Columns.Add("Type", GetType(String))
            .Columns.Add("Description", GetType(String))
            .Columns.Add("Default", GetType(Boolean))
            .Columns.Add("Net", GetType(String))
            .Columns.Add("Vat", GetType(String))

            If optionBundle.Options Is Nothing Then Return ds.Tables("Data").DefaultView
            ' BeginLoadData suspends notifications and constraint checks while rows are added, and
            ' EndLoadData restores them after the loop.
            .BeginLoadData()
            Dim dr As DataRow
            For Each bundle In optionBundle.Options.ToList
                dr = dt.NewRow
                dr("Selected") = IIf(bundle.IsDefault, True, False)
                dr("Code") = bundle.Code
                dr("Type") = bundle.Type
                dr("Description") = bundle.Description
                dr("Default") = bundle.IsDefault
                dr("Net") = bundle.NetPrice.ToString("N2")
                dr("Vat") = bundle.VatPrice.ToString("N2")
                dt.Rows.Add(dr)
            Next

            ' AcceptChanges marks the loaded rows as unchanged, so later edits to the view show as
            ' modifications.
            .AcceptChanges()
            .EndLoadData()
        End With

        result = ds.Tables("Data").DefaultView

        Return result
    End Function

    ''' <summary>
    ''' Forces a garbage collection and waits for pending finalizers; it releases none of this
    ''' class's own fields.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>
    ''' Sends the whole capNvd record, so the Build methods must have filled it first. In the reply,
    ''' field 1 equal to "1" means success, field 2 is the message and field 3 is the data.
    ''' </summary>
    Public Async Function SaveNewVehicleDataOnDatabase() As Task(Of OperationResult)
        ' Creates the result record so that set_record has a target for the program's reply.
        _solrifen.CreateRecordOnly("capNvdResult")
        _solrifen.set_record("capNvdResult", Await _solrifen.CallProgAsync("WIN.CAP.CREATE.NEW.VEHICLE", _solrifen.get_record("capNvd")))

        Return New OperationResult With
            {
                .Success = IIf(_solrifen.get_data("capNvdResult", 1, 0, 0) = "1", True, False),
                .Message = _solrifen.get_data("capNvdResult", 2, 0, 0),
                .Data = _solrifen.get_data("capNvdResult", 3, 0, 0)
            }
    End Function

    ''' <summary>
    ''' Retrieves the new vehicle options bundle asynchronously from the CAP service.
    ''' </summary>
    ''' <param name="vehicleTypeDatabase">The vehicle type database name.</param>
    ''' <param name="capId">The CAP vehicle identifier.</param>
    ''' <param name="dateFrom">The date from which to retrieve data.</param>
    ''' <param name="justCurrent">Indicates whether to include only current data.</param>
    ''' <returns>An <see cref="OperationResult"/> containing the options bundle or error details.</returns>
    Public Async Function GetNewVehicleOptionsBundle(vehicleTypeDatabase As String, capId As Integer, dateFrom As Date, justCurrent As Boolean) As Task(Of OperationResult)
        ' Only this request asks for options, descriptions, packs, relationships and technicals;
        ' the other two Get methods send just the database, id, date and current flag.
        Dim request = New NewVehicleDataRequest With
            {
                .Database = vehicleTypeDatabase,
                .CapId = capId,
                .DateFrom = dateFrom,
                .JustCurrent = justCurrent,
                .IncludeOptions = True,
                .IncludeDescriptions = True,
                .IncludePacks = True,
                .IncludeRelationships = True,
                .IncludeTechnicals = True
            }
        Dim response = Await _capService.GetNewVehicleOptionsBundleAsync(request)

        Dim result As New OperationResult With
            {
                .Success = response.Success
            }
        ' On success, Data holds the NVDBundle used by BuildVehicleBundleRecord,
        ' BuildVehicleOptionsOnlyRecord and the report; on failure, Message carries the failure
        ' text and Data stays unset.
        If response.Success Then result.Data = BuildNewVehicleOptionsBundle(response.Returned_DataSet.Nodes) Else result.Message = response.FailMessage

        Return result
    End Function

    ''' <summary>
    ''' Retrieves the new vehicle technical data asynchronously from the CAP service.
    ''' </summary>
    ''' <param name="vehicleTypeDatabase">The vehicle type database name.</param>
    ''' <param name="capId">The CAP vehicle identifier.</param>
    ''' <param name="dateFrom">The date from which to retrieve data.</param>
    ''' <param name="justCurrent">Indicates whether to include only current data.</param>
    ''' <returns>An <see cref="OperationResult"/> containing the technical data or error details.</returns>
    Public Async Function GetNewVehicleTechnicalData(vehicleTypeDatabase As String, capId As Integer, dateFrom As Date, justCurrent As Boolean) As Task(Of OperationResult)
        Dim request = New NewVehicleDataRequest With
            {
                .Database = vehicleTypeDatabase,
                .CapId = capId,
                .DateFrom = dateFrom,
                .JustCurrent = justCurrent
            }
        Dim response = Await _capService.GetNewVehicleTechnicalDataAsync(request)

        Dim result As New OperationResult With
            {
                .Success = response.Success
            }
        ' On success, Data holds the List(Of TechnicalDataTech) expected by
        ' BuildVehicleTechnicalDataRecord.
        If response.Success Then result.Data = BuildNewVehicleTechnicalData(response.Returned_DataSet.Nodes) Else result.Message = response.FailMessage

        Return result
    End Function

    ''' <summary>
    ''' Retrieves the new vehicle colour data asynchronously from the CAP service.
    ''' </summary>
    ''' <param name="vehicleTypeDatabase">The vehicle type database name.</param>
    ''' <param name="capId">The CAP vehicle identifier.</param>
    ''' <param name="dateFrom">The date from which to retrieve data.</param>
    ''' <param name="justCurrent">Indicates whether to include only current data.</param>
    ''' <returns>An <see cref="OperationResult"/> containing the colour data or error details.</returns>
    Public Async Function GetNewVehicleColours(vehicleTypeDatabase As String, capId As Integer, dateFrom As Date, justCurrent As Boolean) As Task(Of OperationResult)
        Dim request = New NewVehicleDataRequest With
            {
                .Database = vehicleTypeDatabase,
                .CapId = capId,
                .DateFrom = dateFrom,
                .JustCurrent = justCurrent
            }

        Dim response = Await _capService.GetNewVehicleColoursAsync(request)

        Dim result As New OperationResult With
            {
                .Success = response.Success
            }
        ' On success, Data holds the ColourTrimLinks expected by BuildVehicleColourRecord.
        If response.Success Then result.Data = BuildNewVehicleColours(response.Returned_DataSet.Nodes) Else result.Message = response.FailMessage

        Return result
    End Function

End Class
