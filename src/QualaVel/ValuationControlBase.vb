' A user control that ties five DMS text boxes to one record and fills four of them with valuation
' figures for that record's vehicle. Setting DmsRecordName passes the record name to every box,
' and setting Amc then passes each box the current DmsDataControl, the Amc value and its own fixed
' Vmc number, so DmsDataControl must be set before Amc. A button click reads the record's fields 6
' and 49, awaits the valuation service, and writes the results plus a timestamp into the boxes.
Imports DorleVo
Imports Plugins.Master.Common
Imports Plugins.Master.CAP_HPI
Imports Plugins.Master.CAP_HPI.Vehicle_Valuation.Models

Public Class ValuationControlBase : Implements IDmsControl


    Public Property StockNo As Object
    Private ReadOnly _valuationService As IValuationService

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property DmsRecordName As String
        Get
            Return _DmsRecordName
        End Get
        Set(value As String)
            _DmsRecordName = value
            DateLastDmsTextBox.RecordName = value
            RetailDmsTextBox.RecordName = value
            CleanDmsTextBox.RecordName = value
            AverageDmsTextBox.RecordName = value
            belowDmsTb.RecordName = value
        End Set
    End Property
    Protected DmsControl As clsDmsData
    Protected _DmsRecordName As String
    Protected _amc As Integer

    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return DmsControl
        End Get
        Set(value As clsDmsData)
            ' A Nothing value is ignored, so the earlier data control stays in place.
            If value IsNot Nothing Then DmsControl = value
        End Set
    End Property

    Public Overridable Property Amc() As Integer
        Get
            Return _amc
        End Get
        Set(value As Integer)

            _amc = value
            ' The boxes only receive DmsControl here, so assigning DmsDataControl later has no
            ' effect on them until Amc is set again.
            DateLastDmsTextBox.DmsDataControl = DmsControl
            RetailDmsTextBox.DmsDataControl = DmsControl
            CleanDmsTextBox.DmsDataControl = DmsControl
            AverageDmsTextBox.DmsDataControl = DmsControl
            belowDmsTb.DmsDataControl = DmsControl

            DateLastDmsTextBox.Amc = _amc
            RetailDmsTextBox.Amc = _amc
            CleanDmsTextBox.Amc = _amc
            AverageDmsTextBox.Amc = _amc
            belowDmsTb.Amc = _amc

            ' Each box gets a different Vmc, from 2 to 6.
            CleanDmsTextBox.Vmc = 2
            AverageDmsTextBox.Vmc = 3
            belowDmsTb.Vmc = 4
            RetailDmsTextBox.Vmc = 5
            DateLastDmsTextBox.Vmc = 6

        End Set
    End Property

    Protected Overridable Function GetMileage() As Integer
        Dim mileage As Integer
        ' Empty or non-numeric field 49 falls back to 1; for example "45000" gives 45000, "n/a"
        ' gives 1.
        If Not Integer.TryParse(DmsControl.data(DmsRecordName, 49), mileage) Then mileage = 1
        Return mileage
    End Function

    Public Overridable Async Function GetValuationAsync() As Task
        Dim Vrm As String = DmsControl.data(DmsRecordName, 6)
        Dim vehicleResult = Await _valuationService.GetVehicleValuationAsync(Vrm, GetMileage(), Nothing)
        Dim vehicleValuation As CapVehicleValuationResult = vehicleResult


        CleanDmsTextBox.Text = vehicleValuation.Clean
        AverageDmsTextBox.Text = vehicleValuation.Average
        RetailDmsTextBox.Text = vehicleValuation.Retail
        belowDmsTb.Text = vehicleValuation.Below
        ' The timestamp is the local time of the fetch, not a value from the service.
        DateLastDmsTextBox.Text = DateTime.Now
    End Function

    Private Async Sub BtnGetValuation_Click(sender As Object, e As EventArgs) Handles btnGetValuation.Click
        Await GetValuationAsync()
    End Sub


End Class
