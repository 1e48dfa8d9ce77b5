' Wraps a CAP HPI vehicle identification client so that its lookups come back as simple
' code-to-text dictionaries or a single string, with settings and vehicle types read from DMS
' records. The constructor first loads the "capSettings" record, then builds the client from field
' 5 of that record. Every lookup passes fields 3 and 4 of the same record as its first two
' arguments. Each lookup awaits the client and checks Success. On success, it wraps the returned
' XML nodes in a root element and deserializes them with XmlSerializer into a table type, then
' packs the result into OperationResult.Data; on failure, it copies FailMessage into Message.
Option Explicit On

Imports System.IO
Imports System.Xml
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports DmsObjects
Imports Extensions
Imports Navigator.Common
Imports Plugins.Master.CAP_HPI.Vehicle_Identification.Models

Public Class CapVehicleIdentificationService
    Implements IDisposable

    ''' <summary>
    ''' Shared store of named records; "capSettings" is loaded once in the constructor and read
    ''' again on every lookup, and "vehicleTypes" is reloaded on each GetVehicleTypes call.
    ''' </summary>
    Private ReadOnly _dms As DorleVo.clsDmsData
    Private ReadOnly _user As DmsObjects.User
    Private ReadOnly _capService As Plugins.Master.CAP_HPI.Vehicle_Identification.Services.CapHpiVehicleIdentificationService

    ''' <summary>
    ''' The client's second argument is the first dot-separated label of the DMS server name, so
    ''' "app01.corp.local" gives "app01", and a name without dots is passed whole.
    ''' </summary>
    Sub New(dms As DorleVo.clsDmsData, user As DmsObjects.User)
        _dms = dms
        _user = user
        ' Must run before the client is built, because it loads the settings record and fills
        ' field 5 when it is empty.
        GetCapHpiCredentials()

        ' Initialize CAP service with the configured end point
        _capService = New Plugins.Master.CAP_HPI.Vehicle_Identification.Services.CapHpiVehicleIdentificationService(_dms.get_data("capSettings", 5, 0, 0), _dms.ServerName.Split("."c)(
            0
        ))
    End Sub

    Private Sub GetCapHpiCredentials()
        _dms.createrecord("capSettings", "PARAMETERS", "CAP.CREDENTIALS", DorleVo.clsDmsData.ReadAction.Read)

        ' The default endpoint is set only when field 5 is null or empty, so a configured value is
        ' kept.
        If _dms.get_data("capSettings", 5, 0, 0).IsNullOrEmpty() Then _dms.set_data("capSettings", 5, 0, 0, "https://services.example/api/")
    End Sub

    ' Get available vehicle types
    Public Function GetVehicleTypes() As Dictionary(Of String, String)
        _dms.createrecord("vehicleTypes", "DMS.TEXT", "CAP.VEHICLE.TYPES", DorleVo.clsDmsData.ReadAction.Read)
        Dim _vehicleTypes As New Dictionary(Of String, String)()

        ' Walks value positions 1 through the count of field 1. A count of zero yields an empty
        ' dictionary.
        For types = 1 To _dms.get_Dcount("vehicleTypes", 1, 0)
            ' Field 1 supplies the key and field 2 the text at the same position. A repeated key
            ' makes Dictionary.Add throw, which ends the call.
            _vehicleTypes.Add(_dms.get_data("vehicleTypes", 1, types, 0), _dms.get_data("vehicleTypes", 2, types, 0))
        Next

        Return _vehicleTypes
    End Function

    Private Function BuildCapManufacturers(nodes As List(Of XElement)) As Dictionary(Of String, String)
        Dim _manufacturers As New Dictionary(Of String, String)()

        Dim xsSubmit As New XmlSerializer(GetType(VehicleManufactutersTable))
        ' The nodes are wrapped in a Returned_DataSet root with an XML declaration so that the
        ' serializer sees one complete document. An empty node list gives an empty root.
        Dim xmlData As String = "<?xml version=""1.0"" encoding=""utf-8"" ?><Returned_DataSet>" &
                                String.Concat(nodes) &
                                "</Returned_DataSet>"

        Using sww As TextReader = New StringReader(xmlData)
            Dim dataSet = TryCast(xsSubmit.Deserialize(sww), VehicleManufactutersTable)

            For Each manufacturer As VehicleManufactutersDataSetTable In dataSet.Diffgram.NewDataSet
                ' Codes become keys, so two rows with the same code make Add throw an
                ' ArgumentException.
                _manufacturers.Add(manufacturer.Code, manufacturer.Name)
            Next
        End Using

        Return _manufacturers
    End Function

    Private Function BuildCapModels(nodes As List(Of XElement)) As Dictionary(Of String, String)
        Dim _models As New Dictionary(Of String, String)()

        Dim xsSubmit As New XmlSerializer(GetType(VehicleModelsTable))
        Dim xmlData As String = "<?xml version=""1.0"" encoding=""utf-8"" ?><Returned_DataSet>" &
                                String.Concat(nodes) &
                                "</Returned_DataSet>"

        Using sww As TextReader = New StringReader(xmlData)
            Dim dataSet = TryCast(xsSubmit.Deserialize(sww), VehicleModelsTable)

            For Each model As VehicleModelsDataSetTable In dataSet.Diffgram.NewDataSet
                ' Each text is the introduced value and the name, each trimmed of trailing spaces,
                ' joined by " - ". For example, "2019  " and "Focus " become "2019 - Focus".
                _models.Add(model.Code, $"{model.Introduced.ToString.TrimEnd()} - {model.Name.TrimEnd()}")
            Next
        End Using

        Return _models
    End Function

    Private Function BuildCapDerivatives(nodes As List(Of XElement)) As Dictionary(Of String, String)
        Dim _derivatives As New Dictionary(Of String, String)()

        Dim xsSubmit As New XmlSerializer(GetType(VehicleDerivativesTable))
        Dim xmlData As String = "<?xml version=""1.0"" encoding=""utf-8"" ?><Returned_DataSet>" &
                                String.Concat(nodes) &
                                "</Returned_DataSet>"

        Using sww As TextReader = New StringReader(xmlData)
            Dim dataSet = TryCast(xsSubmit.Deserialize(sww), VehicleDerivativesTable)

            For Each derivative As VehicleDerivativesDataSetTable In dataSet.Diffgram.NewDataSet
                ' Keyed by DerivativeId, unlike the other builders, which key by Code.
                _derivatives.Add(derivative.DerivativeId, derivative.Name)
            Next
        End Using

        Return _derivatives
    End Function

    Private Function BuildCapCode(nodes As List(Of XElement)) As String
        Dim _code As String = String.Empty

        Dim xsSubmit As New XmlSerializer(GetType(VehicleCapCodeTable))
        Dim xmlData As String = "<?xml version=""1.0"" encoding=""utf-8"" ?><Returned_DataSet>" &
                                String.Concat(nodes) &
                                "</Returned_DataSet>"

        Using sww As TextReader = New StringReader(xmlData)
            Dim dataSet = TryCast(xsSubmit.Deserialize(sww), VehicleCapCodeTable)

            ' Reads one Table element, so only a single code is returned even if the response held
            ' more.
            _code = dataSet.diffgram.NewDataSet.Table.CDer_CAPcode
        End Using

        Return _code
    End Function

    ' Get available manufacturers from CAP services
    Public Async Function GetVehicleManufacturers(vehicleTypeDatabase As String, currentOnly As Boolean) As Task(Of OperationResult)
        Dim _opRes As OperationResult

        ' The empty final string argument is passed unchanged to the client.
        Dim _result = Await _capService.GetVehicleMakesAsync(_dms.get_data("capSettings", 3, 0, 0), _dms.get_data("capSettings", 4, 0, 0), vehicleTypeDatabase, currentOnly, String.Empty)

        If _result.Success Then
            _opRes = New OperationResult With {
            .Success = _result.Success,
            .Data = BuildCapManufacturers(_result.Returned_DataSet.Nodes)
        }
        Else
            _opRes = New OperationResult With {
            .Success = _result.Success,
            .Message = _result.FailMessage
        }
        End If

        Return _opRes
    End Function

    ' Get models for specific manufacturer from CAP services
    Public Async Function GetVehicleModels(vehicleTypeDatabase As String, manufacturerCode As String, currentOnly As Boolean) As Task(Of OperationResult)
        Dim _opRes As OperationResult

        ' The string code is converted with the Extensions ToInt helper before the call, and True
        ' is passed as a fixed flag.
        Dim _result = Await _capService.GetVehicleModelsAsync(_dms.get_data("capSettings", 3, 0, 0), _dms.get_data("capSettings", 4, 0, 0), vehicleTypeDatabase, manufacturerCode.ToInt, True, currentOnly, String.Empty)

        ' Only the success path touches Returned_DataSet. The failure path carries just the flag
        ' and FailMessage, leaving Data unset.
        If _result.Success Then
            _opRes = New OperationResult With {
            .Success = _result.Success,
            .Data = BuildCapModels(_result.Returned_DataSet.Nodes)
        }
        Else
            _opRes = New OperationResult With {
            .Success = _result.Success,
            .Message = _result.FailMessage
        }
        End If

        Return _opRes
    End Function

    ' Get available model derivatives from CAP services
    Public Async Function GetVehicleDerivatives(vehicleTypeDatabase As String, modelCode As String, currentOnly As Boolean) As Task(Of OperationResult)
        Dim _opRes As OperationResult

        ' Unlike the models call, this one passes no fixed flag and no trailing string.
        Dim _result = Await _capService.GetVehicleDerivativesAsync(_dms.get_data("capSettings", 3, 0, 0), _dms.get_data("capSettings", 4, 0, 0), vehicleTypeDatabase, modelCode.ToInt, currentOnly)

        If _result.Success Then
            _opRes = New OperationResult With {
            .Success = _result.Success,
            .Data = BuildCapDerivatives(_result.Returned_DataSet.Nodes)
        }
        Else
            _opRes = New OperationResult With {
            .Success = _result.Success,
            .Message = _result.FailMessage
        }
        End If

        Return _opRes
    End Function

    ' Get the CAP code for a CAP id from CAP services
    Public Async Function GetVehicleCapCodeFromCapId(vehicleTypeDatabase As String, capId As String) As Task(Of OperationResult)
        Dim _opRes As OperationResult

        ' The id is converted with ToInt in the same way as the codes in the other lookups.
        Dim _result = Await _capService.GetVehicleCapCodeFromCapIdAsync(_dms.get_data("capSettings", 3, 0, 0), _dms.get_data("capSettings", 4, 0, 0), vehicleTypeDatabase, capId.ToInt)

        ' On success, Data holds a String rather than a dictionary, so callers must cast
        ' accordingly.
        If _result.Success Then
            _opRes = New OperationResult With {
            .Success = _result.Success,
            .Data = BuildCapCode(_result.Returned_DataSet.Nodes)
        }
        Else
            _opRes = New OperationResult With {
            .Success = _result.Success,
            .Message = _result.FailMessage
        }
        End If

        Return _opRes
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Forces a full garbage collection, then blocks the calling thread until pending
        ' finalizers have run. The fields are left as they are.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

End Class
