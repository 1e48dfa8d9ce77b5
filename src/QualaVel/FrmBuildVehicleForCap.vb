' Drives a dialog where the user narrows a vehicle down through cascading lookups (type, then
' manufacturer, then model, then derivative) and ends with a CAP id and CAP code. Each lookup's
' EditValueChanged handler records the chosen code and display text into public properties. It
' clears the CAP fields, then awaits the injected service to fill the next lookup. The selected
' type's key is passed to every later query, and the current-only check box is passed as a filter
' to the manufacturer, model and derivative queries. Callers read the public properties after the
' dialog closes.
Imports DevExpress.XtraEditors
Imports Navigator.Common
Imports TalvoTia

Public Class FrmBuildVehicleForCap
    Inherits FrmDmsBase

    ''' <summary>
    ''' Backed by the text box, so reading returns whatever the box currently shows and writing
    ''' displays the value; both CAP properties are emptied whenever an earlier choice changes.
    ''' </summary>
    Public Property CapCode As String
        Get
            Return TxtCapCode.Text
        End Get
        Set(value As String)
            TxtCapCode.Text = value
        End Set
    End Property

    Public Property CapId As String
        Get
            Return TxtCapId.Text
        End Get
        Set(value As String)
            TxtCapId.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Plain auto-properties filled from the lookups: codes come from EditValue and names from the
    ''' lookup's display text.
    ''' </summary>
    Public Property VehicleType As String
    Public Property VehicleTypeDescription As String
    Public Property VehicleManufacturer As String
    Public Property VehicleManufacturerCode As String
    Public Property VehicleModel As String
    Public Property VehicleModelCode As String
    Public Property VehicleDerivative As String

    Private ReadOnly _capService As CapVehicleIdentificationService

    ''' <summary>
    ''' InitializeComponent must run before anything touches the controls; the service is kept for
    ''' every later lookup.
    ''' </summary>
    Public Sub New(capService As CapVehicleIdentificationService)
        Me.InitializeComponent()
        _capService = capService
    End Sub

    Private Sub PopulateVehicleTypes()

        Me.LueVehicleType.Properties.DataSource = _capService.GetVehicleTypes()

    End Sub

    Private Sub FrmBuildVehicleForCap_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The type list loads synchronously; the check box is ticked afterwards, so later queries
        ' default to the current-only filter.
        PopulateVehicleTypes()
        ChkCurrentOnly.Checked = True

    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click

        ' OK is returned whatever has been selected, so callers decide from CapId and CapCode
        ' whether a vehicle was chosen.
        DialogResult = DialogResult.OK
        Close()

    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click

        DialogResult = DialogResult.Cancel
        Close()

    End Sub

    ''' <summary>
    ''' Each populate function follows one pattern: await the service, then on success enable the
    ''' next lookup and bind result.Data as its source, otherwise show the service message and leave
    ''' that lookup unchanged.
    ''' </summary>
    Private Async Function PopulateVehicleManufactuters(vehicleTypeDatabase As String) As Task

        Dim result As OperationResult = Await _capService.GetVehicleManufacturers(vehicleTypeDatabase, ChkCurrentOnly.Checked)

        If result.Success Then

            LueManufacturer.Enabled = True
            LueManufacturer.Properties.DataSource = result.Data

        Else

            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting list of manufacturer from CAP!{vbCrLf}{result.Message}", "Oh no!", MessageBoxButtons.OK)
        End If

    End Function

    Private Async Function PopulateVehicleModels(vehicleTypeDatabase As String, manufacturerCode As String) As Task

        Dim result As OperationResult = Await _capService.GetVehicleModels(vehicleTypeDatabase, manufacturerCode, ChkCurrentOnly.Checked)

        If result.Success Then

            LueModel.Enabled = True
            LueModel.Properties.DataSource = result.Data

        Else

            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting list of models from CAP!{vbCrLf}{result.Message}", "Oh no!", MessageBoxButtons.OK)

        End If

    End Function

    Private Async Function PopulateVehicleDerivatives(vehicleTypeDatabase As String, modelCode As String) As Task

        Dim result As OperationResult = Await _capService.GetVehicleDerivatives(vehicleTypeDatabase, modelCode, ChkCurrentOnly.Checked)

        If result.Success Then

            LueDerivatives.Enabled = True
            LueDerivatives.Properties.DataSource = result.Data

        Else

            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting list of derivatives from CAP!{vbCrLf}{result.Message}", "Oh no!", MessageBoxButtons.OK)

        End If

    End Function

    ''' <summary>
    ''' Final step, mapping the derivative's CAP id to its CAP code; the returned data is converted
    ''' with CStr into the text box.
    ''' </summary>
    Private Async Function PopulateVehiclecCapData(vehicleTypeDatabase As String, capId As String) As Task

        Dim result As OperationResult = Await _capService.GetVehicleCapCodeFromCapId(vehicleTypeDatabase, capId)

        If result.Success Then

            CapCode = CStr(result.Data)

        Else

            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting CAP id from CAP!{vbCrLf}{result.Message}", "Oh no!", MessageBoxButtons.OK)

        End If

    End Function

    Private Async Sub LueVehicleType_EditValueChanged(sender As Object, e As EventArgs) Handles LueVehicleType.EditValueChanged

        ' Model and derivative depend on the type, so they are disabled and the CAP fields cleared
        ' before the manufacturer list is reloaded.
        LueModel.Enabled = False
        LueDerivatives.Enabled = False

        CapId = String.Empty
        CapCode = String.Empty

        ' This key is later passed as the database argument to every lookup query below.
        VehicleType = CStr(LueVehicleType.EditValue)
        VehicleTypeDescription = LueVehicleType.Properties.GetDisplayText(LueVehicleType.EditValue)

        Await PopulateVehicleManufactuters(VehicleType)

    End Sub

    Private Async Sub LueManufacturer_EditValueChanged(sender As Object, e As EventArgs) Handles LueManufacturer.EditValueChanged

        ' Only lookups below the manufacturer are disabled; the model lookup is re-enabled once
        ' its new list loads.
        LueDerivatives.Enabled = False

        CapId = String.Empty
        CapCode = String.Empty

        VehicleManufacturerCode = CStr(LueManufacturer.EditValue)
        VehicleManufacturer = LueManufacturer.Properties.GetDisplayText(LueManufacturer.EditValue)

        Await PopulateVehicleModels(VehicleType, VehicleManufacturerCode)

    End Sub

    Private Async Sub LueModel_EditValueChanged(sender As Object, e As EventArgs) Handles LueModel.EditValueChanged

        CapId = String.Empty
        CapCode = String.Empty

        VehicleModelCode = CStr(LueModel.EditValue)
        VehicleModel = LueModel.Properties.GetDisplayText(LueModel.EditValue)

        Await PopulateVehicleDerivatives(VehicleType, VehicleModelCode)

    End Sub

    Private Async Sub LueDerivatives_EditValueChanged(sender As Object, e As EventArgs) Handles LueDerivatives.EditValueChanged

        CapCode = String.Empty
        ' The derivative's EditValue is itself the CAP id, so only the code needs fetching;
        ' CapCode is cleared first so a failed fetch leaves it empty.
        CapId = CStr(LueDerivatives.EditValue)
        VehicleDerivative = LueDerivatives.Properties.GetDisplayText(LueDerivatives.EditValue)

        Await PopulateVehiclecCapData(VehicleType, CapId)

    End Sub

End Class
