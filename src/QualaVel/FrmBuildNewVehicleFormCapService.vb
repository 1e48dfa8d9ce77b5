' A dialog that builds a new vehicle from CAP data through cascading lookups: vehicle type, then
' manufacturer, then model, then derivative. Each selection clears the CAP id and code, disables
' Build and asynchronously loads the next list through _capIdService. Picking a derivative sets
' CapId and runs four fetches at once, which fill the "capNvd" DMS record and the options grid. A
' costing program call then copies its results into capNvd, and Build is enabled. Build saves
' through _capNvdService, stores the returned DmsModelCode and closes with OK; "capNvd" is created
' in the constructor before any handler writes to it.
Imports System.ComponentModel
Imports TalvoTia
Imports DorleVo
Imports DmsObjects
Imports Navigator.Common
Imports Plugins.Master.CAP_HPI.New_Vehicle_Data.Models

Public Class FrmBuildNewVehicleFormCapService
    Inherits TalvoTia.frmDmsBase

#Region "Properties"
    ''' <summary>
    ''' Backed by the TxtCapCode text box, so reading returns what the box shows and setting updates
    ''' the screen; it is cleared on every lookup change and refilled by PopulateVehicleCapData.
    ''' </summary>
    Public Property CapCode As String
        Get
            Return TxtCapCode.Text
        End Get
        Set(value As String)
            TxtCapCode.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by TxtCapId; it is set to the derivative lookup's EditValue and passed to every CAP
    ''' data fetch.
    ''' </summary>
    Public Property CapId As String
        Get
            Return TxtCapId.Text
        End Get
        Set(value As String)
            TxtCapId.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Set from the vehicle type lookup's EditValue and passed to every later CAP call, so the
    ''' manufacturer, model and derivative lists all depend on it.
    ''' </summary>
    Public Property VehicleType As String

    Public Property VehicleTypeDescription As String

    Public Property VehicleManufacturer As String

    Public Property VehicleManufacturerCode As String

    Public Property VehicleModel As String

    Public Property VehicleModelCode As String

    Public Property VehicleDerivative As String

    ''' <summary>
    ''' Assigned only when the save in HasTheVehicleBeenBuildSuccessfully succeeds, just before the
    ''' form closes with OK.
    ''' </summary>
    Public Property DmsModelCode As String
#End Region

    ''' <summary>
    ''' Both services are created in InitializeCapServices from the constructor and receive the
    ''' form's dms and dmsuser, so they work on the same DMS records as the form, including
    ''' "capNvd".
    ''' </summary>
    Private _capIdService As CapVehicleIdentificationService
    Private _capNvdService As CapNewVehicleDataService

#Region "Form Events"

    ''' <summary>
    ''' InitializeComponent runs first so the controls exist before any service or record setup. The
    ''' "capNvd" record is created here because the handlers and GetVehicleCosting read and write
    ''' its positions from the first selection on.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        InitializeCapServices()

        'Create record only - copy not necessary
        dms.CreateRecordOnly("capNvd")
    End Sub

    Private Sub InitializeCapServices()
        _capIdService = New CapVehicleIdentificationService(dms, dmsuser)
        _capNvdService = New CapNewVehicleDataService(dms, dmsuser)
    End Sub

    Private Sub PopulateVehicleTypes()
        ' GetVehicleTypes is called synchronously on Load; its result becomes the type lookup's
        ' source, and choosing from it starts the cascade.
        LueVehicleType.Properties.DataSource = _capIdService.GetVehicleTypes()
    End Sub

    Private Sub PopulateVehicleAdditionalInfo()
        ' These positions are read right after BuildVehicleBundleRecord in PopulateVehicleOptions,
        ' so they hold that call's output; called earlier they would show whatever capNvd held
        ' before.
        TxtModelYear.Text = dms.get_data("capNvd", 1, 7, 0)
        TxtRetailPrice.Text = dms.get_datamr2("capNvd", 1, 8, 0)
        TxtVat.Text = dms.get_datamr2("capNvd", 1, 9, 0)
    End Sub

    ''' <summary>
    ''' Binds the options DataView to the grid and leaves only "Selected" editable, shown as a check
    ''' box whose changes go to RptVehicleOptions_EditValueChanged. If any named column is absent,
    ''' the access throws; the error is logged and a message box is shown.
    ''' </summary>
    Private Sub PopulateVehicleOptionsReport(ByVal dataView As DataView)
        Try
            With RptVehicleOptions
                .DataSource = dataView
                .DataMember = "Data"

                .AutoWidthColumn()
                .GridView1.Columns("Selected").OptionsColumn.AllowEdit = True
                .GridView1.Columns("Code").OptionsColumn.AllowEdit = False
                .GridView1.Columns("Type").OptionsColumn.AllowEdit = False
                .GridView1.Columns("Description").OptionsColumn.AllowEdit = False
                .GridView1.Columns("Default").OptionsColumn.AllowEdit = False
                .GridView1.Columns("Net").OptionsColumn.AllowEdit = False
                .GridView1.Columns("Vat").OptionsColumn.AllowEdit = False

                .AllowUpdate = True
                .SetColumnAsCheckEditType("Selected", False)
            End With
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_PopulateVehicleOptionsReport - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while populating vehicle options!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub FrmBuildNewVehicleFormCapService_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ChkCurrentOnly.Checked = True
            PopulateVehicleTypes()
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_FrmBuildNewVehicleFormCapService_Load - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while populating vehicle types!{vbCrLf}Please contact Navigator Helpdesk:{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors a check box change into capNvd at position (2, row + 1), using the 1-based index of
    ''' the focused grid row: checking row 0 writes "1" to (2, 1), and unchecking row 3 writes "0"
    ''' to (2, 4). Negative row handles are ignored. The grid's row order is taken as the order of
    ''' these positions.
    ''' </summary>
    Private Sub RptVehicleOptions_EditValueChanged(sender As Object, e As EventArgs) Handles RptVehicleOptions.EditValueChanged
        Try
            Dim editor = CType(sender, DevExpress.XtraEditors.CheckEdit)
            Dim focusedRowHandle = RptVehicleOptions.FocusedRowhandle
            If focusedRowHandle >= 0 Then
                If editor.Checked Then
                    dms.set_data("capNvd", 2, focusedRowHandle + 1, 0, "1")
                Else
                    dms.set_data("capNvd", 2, focusedRowHandle + 1, 0, "0")
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_RptVehicleOptions_EditValueChanged - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while building a new vehicle!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        ' Leaves the dialog with Cancel and no save, so DmsModelCode is not set.
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

#End Region

#Region "Populate CAP data"

    ''' <summary>
    ''' Loads manufacturers for the chosen type and passes the current-only check box state, which
    ''' Load sets to True. On success the manufacturer lookup is enabled and bound to Data; on
    ''' failure the service message is shown and the lookup stays as it was. The model and
    ''' derivative loaders below follow the same pattern, one level further down.
    ''' </summary>
    Private Async Function PopulateVehicleManufactuters(ByVal vehicleTypeDatabase As String) As Task
        Try
            Dim operationResult As OperationResult = Await _capIdService.GetVehicleManufacturers(vehicleTypeDatabase, ChkCurrentOnly.Checked)
            If operationResult.Success Then
                LueManufacturer.Enabled = True
                LueManufacturer.Properties.DataSource = operationResult.Data
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting list of manufacturer from CAP!{vbCrLf}{operationResult.Message}", "Oh no!", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_PopulateVehicleManufactuters - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting list of manufacturer from CAP!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Function

    Private Async Function PopulateVehicleModels(ByVal vehicleTypeDatabase As String, ByVal manufacturerCode As String) As Task
        Try
            Dim operationResult As OperationResult = Await _capIdService.GetVehicleModels(vehicleTypeDatabase, manufacturerCode, ChkCurrentOnly.Checked)
            If operationResult.Success Then
                LueModel.Enabled = True
                LueModel.Properties.DataSource = operationResult.Data
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting list of models from CAP!{vbCrLf}{operationResult.Message}", "Oh no!", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_PopulateVehicleModels - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting list of models from CAP!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Function

    Private Async Function PopulateVehicleDerivatives(ByVal vehicleTypeDatabase As String, ByVal modelCode As String) As Task
        Try
            Dim operationResult As OperationResult = Await _capIdService.GetVehicleDerivatives(vehicleTypeDatabase, modelCode, ChkCurrentOnly.Checked)
            If operationResult.Success Then
                LueDerivatives.Enabled = True
                LueDerivatives.Properties.DataSource = operationResult.Data
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting list of derivatives from CAP!{vbCrLf}{operationResult.Message}", "Oh no!", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_PopulateVehicleDerivatives - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting list of derivatives from CAP!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Function

    ''' <summary>
    ''' Looks up the CAP code for the chosen CAP id and writes it to CapCode, which shows it in
    ''' TxtCapCode.
    ''' </summary>
    Private Async Function PopulateVehicleCapData(ByVal vehicleTypeDatabase As String, ByVal capId As String) As Task
        Try
            Dim operationResult As OperationResult = Await _capIdService.GetVehicleCapCodeFromCapId(vehicleTypeDatabase, capId)
            If operationResult.Success Then
                CapCode = operationResult.Data
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting CAP id from CAP!{vbCrLf}{operationResult.Message}", "Oh no!", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_PopulateVehicleCapData - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting CAP id from CAP!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Function

    ''' <summary>
    ''' Order matters: the grid is bound from the bundle first, then BuildVehicleBundleRecord fills
    ''' capNvd, and only then does PopulateVehicleAdditionalInfo read capNvd. GetVehicleCosting
    ''' later reads (1, 8) too, so it must follow this call.
    ''' </summary>
    Private Async Function PopulateVehicleOptions(ByVal vehicleType As String, ByVal capId As String) As Task
        Try
            Dim operationResult As OperationResult = Await _capNvdService.GetNewVehicleOptionsBundle(vehicleType, capId, Nothing, ChkCurrentOnly.Checked)
            If operationResult.Success Then
                'Populate vehicle options
                PopulateVehicleOptionsReport(_capNvdService.BuildCapVehicleOptionsReport(operationResult.Data))
                _capNvdService.BuildVehicleBundleRecord(operationResult.Data)
                PopulateVehicleAdditionalInfo()
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting vehicle options from CAP!{vbCrLf}{operationResult.Message}", "Oh no!", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_PopulateVehicleOptions - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting vehicle options from CAP!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Function

    ''' <summary>
    ''' Only writes the technical data into the DMS record through the service; nothing on the form
    ''' is updated from it.
    ''' </summary>
    Private Async Function PopulateVehicleTechnicalData(ByVal vehicleType As String, ByVal capId As String) As Task
        Try
            Dim operationResult As OperationResult = Await _capNvdService.GetNewVehicleTechnicalData(vehicleType, capId, Nothing, ChkCurrentOnly.Checked)
            If operationResult.Success Then
                _capNvdService.BuildVehicleTechnicalDataRecord(operationResult.Data)
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting vehicle technical data from CAP!{vbCrLf}{operationResult.Message}", "Oh no!", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_PopulateVehicleTechnicalData - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting vehicle technical data from CAP!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Function

    ''' <summary>
    ''' Like the technical data fetch, this writes the colours through BuildVehicleColourRecord and
    ''' updates no control.
    ''' </summary>
    Private Async Function PopulateVehicleColours(ByVal vehicleType As String, ByVal capId As String) As Task
        Try
            Dim operationResult As OperationResult = Await _capNvdService.GetNewVehicleColours(vehicleType, capId, Nothing, ChkCurrentOnly.Checked)
            If operationResult.Success Then
                _capNvdService.BuildVehicleColourRecord(operationResult.Data)
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting vehicle options from CAP!{vbCrLf}{operationResult.Message}", "Oh no!", MessageBoxButtons.OK)
            End If
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_PopulateVehicleColours - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while getting vehicle options from CAP!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Function

    ''' <summary>
    ''' Copies capNvd positions (1, 1), (1, 2) and (1, 8) into positions 1 to 3 of a fresh "tmp"
    ''' record. It then runs the server program "WIN.CAP.NVD.COSTS.GET" on that record and replaces
    ''' "tmp" with the record it returns. The method has no Try, so a failure here goes to the
    ''' caller's Catch, and LueDerivatives_EditValueChanged then skips enabling Build.
    ''' </summary>
    Private Async Function GetVehicleCosting() As Task
        'Create a temporary table to store the result for the program (not the report)
        dms.CreateRecordOnly("tmp")

        'Persist the Select option
        dms.set_data("tmp", 1, 0, 0, dms.get_data("capNvd", 1, 1, 0))
        dms.set_data("tmp", 2, 0, 0, dms.get_data("capNvd", 1, 2, 0))
        dms.set_data("tmp", 3, 0, 0, dms.get_data("capNvd", 1, 8, 0))

        'Execute
        dms.set_record("tmp", Await dms.CallProgAsync("WIN.CAP.NVD.COSTS.GET", dms.get_record("tmp")))

        ' The returned values map one to one onto capNvd: tmp position 1 goes to capNvd 22, and so
        ' on up to tmp 6 going to capNvd 27. These are written after the program call, so they
        ' hold the costing result.
        dms.set_data("capNvd", 22, 0, 0, dms.get_data("tmp", 1, 0, 0))
        dms.set_data("capNvd", 23, 0, 0, dms.get_data("tmp", 2, 0, 0))
        dms.set_data("capNvd", 24, 0, 0, dms.get_data("tmp", 3, 0, 0))
        dms.set_data("capNvd", 25, 0, 0, dms.get_data("tmp", 4, 0, 0))
        dms.set_data("capNvd", 26, 0, 0, dms.get_data("tmp", 5, 0, 0))
        dms.set_data("capNvd", 27, 0, 0, dms.get_data("tmp", 6, 0, 0))
    End Function

    ''' <summary>
    ''' Returns True only when the service reports success, after storing its Data as DmsModelCode.
    ''' Every failure path shows a message and returns False, so the caller only has to branch on
    ''' the result.
    ''' </summary>
    Private Async Function HasTheVehicleBeenBuildSuccessfully() As Task(Of Boolean)
        Try
            Dim operationResult As OperationResult = Await _capNvdService.SaveNewVehicleDataOnDatabase
            If operationResult.Success Then
                DmsModelCode = operationResult.Data
                Return True
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show($"Error while building a new vehicle!{vbCrLf}{operationResult.Message}", "Oh no!", MessageBoxButtons.OK)
                Return False
            End If
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_HasTheVehicleBeenBuildSuccessfully - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while building a new vehicle!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
            Return False
        End Try
    End Function

#End Region

#Region "User actions"

    ''' <summary>
    ''' Changing the type invalidates everything below it: model and derivative lookups are
    ''' disabled, the CAP id and code are cleared and Build is turned off until a derivative has
    ''' fully loaded again. The type is written to capNvd before the manufacturer list is requested.
    ''' </summary>
    Private Async Sub LueVehicleType_EditValueChanged(sender As Object, e As EventArgs) Handles LueVehicleType.EditValueChanged
        Try
            LueModel.Enabled = False
            LueDerivatives.Enabled = False   ' Required for the first time selection.
            CapId = String.Empty
            CapCode = String.Empty
            BtnBuild.Enabled = False
            VehicleType = LueVehicleType.EditValue
            VehicleTypeDescription = LueVehicleType.Properties.GetDisplayText(LueVehicleType.EditValue)

            'Required for SaveNewVehicleData service method
            dms.set_data("capNvd", 1, 11, 0, VehicleType)

            Await PopulateVehicleManufactuters(VehicleType)
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_LueVehicleType_EditValueChanged - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while building a new vehicle!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' The model lookup is left enabled here because PopulateVehicleModels rebinds it; the
    ''' derivative lookup is disabled until a model is chosen again.
    ''' </summary>
    Private Async Sub LueManufacturer_EditValueChanged(sender As Object, e As EventArgs) Handles LueManufacturer.EditValueChanged
        Try
            LueDerivatives.Enabled = False   ' Required for the first time selection.
            CapId = String.Empty
            CapCode = String.Empty
            BtnBuild.Enabled = False
            VehicleManufacturerCode = LueManufacturer.EditValue
            VehicleManufacturer = LueManufacturer.Properties.GetDisplayText(LueManufacturer.EditValue)

            Await PopulateVehicleModels(VehicleType, VehicleManufacturerCode)
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_LueManufacturer_EditValueChanged - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while building a new vehicle!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Sub

    ''' <summary>
    ''' Only the CAP id and code and Build are reset; the derivative lookup is rebound by
    ''' PopulateVehicleDerivatives.
    ''' </summary>
    Private Async Sub LueModel_EditValueChanged(sender As Object, e As EventArgs) Handles LueModel.EditValueChanged
        Try
            CapId = String.Empty
            CapCode = String.Empty
            BtnBuild.Enabled = False
            VehicleModelCode = LueModel.EditValue
            VehicleModel = LueModel.Properties.GetDisplayText(LueModel.EditValue)

            Await PopulateVehicleDerivatives(VehicleType, VehicleModelCode)
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_LueModel_EditValueChanged - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while building a new vehicle!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Async Sub LueDerivatives_EditValueChanged(sender As Object, e As EventArgs) Handles LueDerivatives.EditValueChanged
        Try
            ' CapCode is cleared first so the old code is not shown while PopulateVehicleCapData
            ' fetches the new one.
            CapCode = String.Empty
            CapId = LueDerivatives.EditValue
            VehicleDerivative = LueDerivatives.Properties.GetDisplayText(LueDerivatives.EditValue)
            ' The four fetches are started together and awaited as a group. Their continuations
            ' resume on the form's thread, so the record-building steps that follow each await do
            ' not run in parallel. Each helper catches its own errors, so WhenAll completes even
            ' after one of them has shown a message.
            Await Task.WhenAll(New List(Of Task) From {
                PopulateVehicleCapData(VehicleType, CapId),
                PopulateVehicleOptions(VehicleType, CapId),
                PopulateVehicleColours(VehicleType, CapId),
                PopulateVehicleTechnicalData(VehicleType, CapId)})
            ' Costing runs only after the group finishes, because it reads capNvd (1, 8), which is
            ' filled by the options fetch.
            Await GetVehicleCosting

            ' Build is enabled only after a derivative's data and costing have loaded without an
            ' unhandled exception; any earlier selection change turns it off again.
            BtnBuild.Enabled = True
        Catch ex As Exception
            WriteDiagnostics($"FrmBuildNewVehicleFormCapService.vb_LueDerivatives_EditValueChanged - Error: {ex.Message}", Nothing)
            DevExpress.XtraEditors.XtraMessageBox.Show($"Error while building a new vehicle!{vbCrLf}{ex.Message}", "Oh no!", MessageBoxButtons.OK)
        End Try
    End Sub

    Private Async Sub BtnBuild_Click(sender As Object, e As EventArgs) Handles BtnBuild.Click
        ' The helper shows its own error message, so on failure the dialog just stays open for
        ' another try.
        Dim isBuiltSuccessfullly As Boolean = Await HasTheVehicleBeenBuildSuccessfully
        If isBuiltSuccessfullly Then
            DialogResult = DialogResult.OK
            Close()
        End If
    End Sub

#End Region

End Class
