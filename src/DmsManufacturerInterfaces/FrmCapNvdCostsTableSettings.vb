' Edits per-model cost pricing for one vehicle type and manufacturer, held in the "setting" record
' that every handler reads or writes. Picking a vehicle type loads that type's manufacturers from
' the CAP HPI service, and picking a manufacturer fetches the stored settings through a server
' program and lists the model rows in the grid. Add opens a model dialog and writes its answers
' into fields 8, 9 and 11 at one shared position, while Delete removes the position of the last
' clicked row. Save sends the whole record to a second server program and reports its outcome from
' the "result" record.
Imports CapHpiIdentificationServiceReference
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DorleVo
Imports Extensions.TextExtensions
Imports Plugins.Master.CAP_HPI.Vehicle_Identification.Services
Imports System.IO
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports Plugins.Master.CAP_HPI.Vehicle_Identification.Models

Public Class FrmCapNvdCostsTableSettings
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Built once in the constructor and handed on to the model dialog, so manufacturer and model
    ''' lookups share one service instance.
    ''' </summary>
    ReadOnly _capService As CapHpiVehicleIdentificationService
    ''' <summary>
    ''' Code of the chosen manufacturer, passed to the add dialog so its model list matches this
    ''' form's selection.
    ''' </summary>
    Private _vehicleMakeCode As Integer
    ''' <summary>
    ''' Position of the last clicked grid row, and 0 when nothing is selected, which makes Delete do
    ''' nothing.
    ''' </summary>
    Private _modelSvm As Integer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Starts with an empty "setting" record, which the selection handlers fill before any
        ' server call.
        dms.CreateRecordOnly("setting")
        GetCapHpiCredentials()
        ' GetCapHpiCredentials must run first so that field 5 holds an endpoint. The second
        ' argument is the first dot-separated label of the server name, so "app.local" gives
        ' "app".
        _capService = New CapHpiVehicleIdentificationService(dms.data("capSettings", 5, 0, 0), dms.ServerName.Split(char.Parse("."))(0))
    End Sub

    Private Sub GetCapHpiCredentials()
        ' An optional read, so a missing credentials record does not stop the form from opening.
        dms.createrecord("capSettings", "PARAMETERS", "CAP.CREDENTIALS", clsDmsData.ReadAction._optional)
        If dms.data("capSettings", 5, 0, 0).IsNullOrEmpty Then
            dms.data("capSettings", 5, 0, 0) = "https://vehicle-data.example/api/"
        End If
    End Sub

    Public Sub PopulateVehicleTypes()
        dms.createrecord("vehicleTypes", "DMS.TEXT", "CAP.VEHICLE.TYPES", clsDmsData.ReadAction._optional)
        Dim vehicleTypes = New Dictionary(Of String, String)
        ' Fields 1 and 2 are read at the same position as key and display text; a repeated key
        ' makes Add throw.
        For i = 1 To dms.Dcount("vehicleTypes", 1, 0)
            vehicleTypes.Add(dms.data("vehicleTypes", 1, i, 0), dms.data("vehicleTypes", 2, i, 0))
        Next
        LueVehicleType.Properties.DataSource = vehicleTypes
    End Sub

    Private Function BuildCapManufacturers(nodes As List(Of XElement)) As Dictionary(Of String, String)
        Dim manufacturers = New Dictionary(Of String, String)
        Dim xmlSerializer = New XmlSerializer(GetType(VehicleManufactutersTable))
        ' Wraps the returned nodes in one root element so the serializer reads them as a single
        ' document.
        Using reader As TextReader = New StringReader("<?xml version=""1.0"" encoding=""utf-8"" ?><Returned_DataSet>" & String.Concat(nodes) & "</Returned_DataSet>")
            Dim vehicles = TryCast(xmlSerializer.Deserialize(reader), VehicleManufactutersTable)
            For Each model As VehicleManufactutersDataSetTable In vehicles.Diffgram.NewDataSet
                ' Trailing spaces are trimmed from the names; a repeated code makes Add throw.
                manufacturers.Add(model.Code, model.Name.TrimEnd())
            Next
        End Using

        Return manufacturers
    End Function

    Private Sub SetVehicleCosts()
        dms.CreateRecordOnly("result")
        dms.record("result") = dms.CallProg("WIN.CAP.NVD.COSTS.SETTINGS.SET", dms.record("setting"))
    End Sub

    Private Sub AddCapNvdModelCostPricing(model As String, costDiscountPercentage As String, costInPounds As String)
        ' An existing model is overwritten in place, and a new one is appended. With three models
        ' stored, a new one goes to position 4, while one found at position 2 is replaced there.
        Dim svm = dms.locate("setting", model, 8, 1)
        If svm <= 0 Then
            svm = dms.Dcount("setting", 8, 1) + 1
        End If

        dms.data("setting", 8, 1, svm) = model
        dms.data("setting", 9, 1, svm) = costDiscountPercentage
        dms.data("setting", 11, 1, svm) = costInPounds
    End Sub

    Private Sub DeleteCapNvdModelCostPricing(svm As Integer)
        If svm > 0 Then
            ' The same position is removed from all three fields so that model, percentage and
            ' cost stay aligned.
            dms.Delete("setting", 8, 1, svm)
            dms.Delete("setting", 9, 1, svm)
            dms.Delete("setting", 11, 1, svm)
        End If
    End Sub

    Public Sub PopulateModelsPricingReport()
        Dim i As Integer
        Dim row As DataRow
        Dim sourceds As DataSet
        Dim source As DataTable

        sourceds = New DataSet()
        source = sourceds.Tables.Add("Data")
        With source
            .Columns.Add("Svm", GetType(System.Int32))
            .Columns.Add("Model", GetType(System.String))
            .Columns.Add("Cost Discount %", GetType(System.String))
            .Columns.Add("Cost In £", GetType(System.String))
            .BeginLoadData()

            ' The table is rebuilt from scratch on each call. The hidden Svm column keeps each
            ' row's record position for Delete.
            For i = 1 To dms.Dcount("setting", 8, 1)
                row = source.NewRow
                row("Svm") = i
                row("Model") = dms.data("setting", 8, 1, i)
                row("Cost Discount %") = dms.datamr2("setting", 9, 1, i)
                row("Cost In £") = dms.datamr2("setting", 11, 1, i)
                source.Rows.Add(row)
            Next
            .AcceptChanges()
            .EndLoadData()
        End With

        RptModels.DataSource = sourceds.Tables("Data").DefaultView
        RptModels.DataMember = "Data"
        RptModels.GridView1.Columns("Svm").Visible = False
        RptModels.AutoWidthColumn()
    End Sub

    Private Sub FrmCapNvdCostsTableSettings_Load(sender As Object, e As EventArgs) Handles Me.Load
        PopulateVehicleTypes()
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        SetVehicleCosts()
        ' A value of "1" in field 1 means success; otherwise field 2 holds the server's message.
        If dms.data("result", 1, 0, 0) <> "1" Then
            XtraMessageBox.Show($"Error while saving cap vehicle costs settings!{vbNewLine}{dms.data("result", 2, 0, 0)}", "Oh no!", MessageBoxButtons.OK)
        Else
            XtraMessageBox.Show("Settings saved!", "Awesome!", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' Fields 3 and 4 of the credentials go to the dialog, along with the current-only flag and
        ' this form's vehicle type and make code.
        Using setupForm = New FrmCapNvdModelCostsSettings(_capService, dms.datanumeric("capSettings", 3, 0, 0), dms.data("capSettings", 4, 0, 0), ChkCurrentOnly.Checked) With {
                .VehicleType = dms.data("setting", 1, 0, 0),
                .VehicleMakeCode = _vehicleMakeCode
            }
            setupForm.ShowDialog()
            ' The record and grid change only when the dialog is confirmed.
            If setupForm.DialogResult = DialogResult.OK Then
                AddCapNvdModelCostPricing(setupForm.VehicleModel, setupForm.VehicleModelCostDiscountPercentage, setupForm.VehicleModelCostInPound)
                PopulateModelsPricingReport()
            End If
        End Using
    End Sub

    Private Sub RptModels_RowClicked(rowno As Integer) Handles RptModels.RowClicked
        _modelSvm = RptModels(rowno, "Svm")
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        DeleteCapNvdModelCostPricing(_modelSvm)
        ' Cleared because positions after the deleted one shift down, so the old value no longer
        ' points at the same model.
        _modelSvm = 0
        PopulateModelsPricingReport()
    End Sub

    Public Async Function GetVehicleManufacturers(vehicleTypeDatabase As String) As Task
        ' Fields 3 and 4 of the credentials record serve as the service login.
        Dim manufacturersResult As CAPDataSetResult =
                Await _capService.GetVehicleMakesAsync(
                    dms.data("capSettings", 3, 0, 0),
                    dms.data("capSettings", 4, 0, 0),
                    vehicleTypeDatabase,
                    ChkCurrentOnly.Checked,
                    String.Empty)
        If manufacturersResult.Success Then
            LueManufacturer.Properties.DataSource = BuildCapManufacturers(manufacturersResult.Returned_DataSet.Nodes)
        Else
            XtraMessageBox.Show($"Error while getting list of manufacturer from CAP!{vbNewLine}{manufacturersResult.FailMessage}", "Oh no!", MessageBoxButtons.OK)
        End If
    End Function

    Private Async Function GetVehicleCosts() As Task
        ' Replaces the whole record with the server's copy. Fields 1 and 2 are set first to tell
        ' the server which type and manufacturer to load.
        dms.record("setting") = Await dms.CallProgAsync("WIN.CAP.NVD.COSTS.SETTINGS.GET", dms.record("setting"))
    End Function

    Private Async Sub LueVehicleType_EditValueChanged(sender As Object, e As EventArgs) Handles LueVehicleType.EditValueChanged
        Try
            ' Stored in the record before the lookup, so later reads and saves use the chosen
            ' type.
            dms.data("setting", 1, 0, 0) = LueVehicleType.EditValue
            Await GetVehicleManufacturers(dms.data("setting", 1, 0, 0))
            LueManufacturer.Enabled = True
        Catch ex As Exception
            WriteDiagnostics($"FrmCapNvdCostsTableSettings.LueVehicleType_EditValueChanged - Error: {ex.Message}", Nothing)
            XtraMessageBox.Show($"Error while building a new vehicle!{vbNewLine}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Async Sub LueManufacturer_EditValueChanged(sender As Object, e As EventArgs) Handles LueManufacturer.EditValueChanged
        Try
            _vehicleMakeCode = LueManufacturer.EditValue
            ' The old selection is dropped because row positions belong to the previous
            ' manufacturer's data.
            _modelSvm = 0
            ' The display name, not the code, is what goes into field 2 for the server.
            dms.data("setting", 2, 0, 0) = LueManufacturer.Properties.GetDisplayText(LueManufacturer.EditValue)
            Await GetVehicleCosts()
            PopulateModelsPricingReport()
            ' Save, Add and Delete become usable only after a manufacturer's settings have loaded.
            btnSave.Enabled = True
            btnAdd.Enabled = True
            BtnDelete.Enabled = True
        Catch ex As Exception
            WriteDiagnostics($"FrmCapNvdCostsTableSettings.LueManufacturer_EditValueChanged - Error: {ex.Message}", Nothing)
            XtraMessageBox.Show($"Error while getting cap vehicle costs settings!{vbNewLine}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Sub
End Class
