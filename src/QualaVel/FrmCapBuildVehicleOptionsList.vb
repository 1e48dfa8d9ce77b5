' Shows a vehicle's option bundle from the CAP new vehicle data service in a grid when the form
' loads, and records the descriptions of the ticked options in the "capOptions" DMS record. Only
' the Selected checkbox column can be edited. Each tick or untick adds or removes one entry in
' that record. The constructor calls InitializeCapServices before GetCapVehicleType because that
' lookup reads the "capVehicleTypes" record set up there. The Build and Cancel buttons close the
' form with OK or Cancel, and callers read the chosen options through OptionListAsDmsRecord.
Imports Plugins.Master.CAP_HPI.New_Vehicle_Data
Imports Plugins.Master.CAP_HPI.New_Vehicle_Data.Models

Imports DevExpress.XtraEditors
Imports DorleVo

Public Class FrmCapBuildVehicleOptionsList
    Inherits TalvoTia.frmDmsBase

#Region "Members"

    Private _capIdService As CapVehicleIdentificationService
    Private _capNvdService As CapNewVehicleDataService

    Private _vehicleType As String
    Private _capId As String
    Public Property _modelDate As Date

#End Region

#Region "DMS Records"

    ''' <summary>
    ''' Reads field 1 of capOptions with value and subvalue 0, the field where
    ''' AddOrRemoveVehicleOptionFromList stores the selected descriptions.
    ''' </summary>
    Public ReadOnly Property OptionListAsDmsRecord As String
        Get
            Return dms.data("capOptions", 1, 0, 0)
        End Get
    End Property

#End Region

#Region "Constructor"

    Public Sub New(ByVal vehicleType As String, ByVal capId As String, ByVal modelDate As Date)

        InitializeComponent()
        ' This must run before GetCapVehicleType, which depends on the capVehicleTypes record
        ' created here.
        InitializeCapServices()

        Me._vehicleType = GetCapVehicleType(vehicleType)
        Me._capId = capId
        Me._modelDate = modelDate

    End Sub

    ''' <summary>
    ''' Finds the caller's type in field 3 of capVehicleTypes and returns field 1 at the same
    ''' position. A type that is not found falls back to position 1, so it gets whatever type comes
    ''' first in field 1.
    ''' </summary>
    Private Function GetCapVehicleType(ByVal vehicleType As String) As String

        Dim vt As Integer
        vt = dms.locate("capVehicleTypes", vehicleType, 3, 0)
        If vt = 0 Then vt = 1
        Return dms.data("capVehicleTypes", 1, vt, 0)

    End Function

#End Region

#Region "Cap Services"

    Private Sub InitializeCapServices()
        _capIdService = New CapVehicleIdentificationService(dms, TalvoTia.frmDmsBase.dmsuser)
        _capNvdService = New CapNewVehicleDataService(dms, TalvoTia.frmDmsBase.dmsuser)
        ' capOptions is created without a read action. capVehicleTypes is read from DMS.TEXT under
        ' the key CAP.VEHICLE.TYPES.
        dms.CreateRecordOnly("capOptions")
        dms.createrecord("capVehicleTypes", "DMS.TEXT", "CAP.VEHICLE.TYPES", clsDmsData.ReadAction.Read)
    End Sub

#End Region

#Region "Vehicle Options Management"

    Private Sub PopulateVehicleOptionsReport(ByVal dataView As DataView)

        Try

            With RptVehicleOptions

                .DataSource = dataView
                .DataMember = "Data"
                .AutoWidthColumn()

                ' Selected is the only editable column, so the EditValueChanged handler below can
                ' cast its sender to CheckEdit.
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
            XtraMessageBox.Show($"Error while populating vehicle options!{vbNewLine}{ex.Message}", "Oh no!", MessageBoxButtons.OK)

        End Try

    End Sub

    ''' <summary>
    ''' Keeps each description once in field 1. Ticking an option already present rewrites its own
    ''' position. A new option is appended at count plus one, so with 3 values stored it goes to
    ''' position 4. Unticking deletes the value if it is found and does nothing otherwise.
    ''' </summary>
    Private Sub AddOrRemoveVehicleOptionFromList(ByVal included As Boolean, ByVal optionName As String)

        Dim i As Integer
        If included Then
            i = dms.locate("capOptions", optionName, 1, 1)
            If i = 0 Then i = dms.Dcount("capOptions", 1, 1) + 1
            dms.data("capOptions", 1, 1, i) = optionName
        Else
            i = dms.locate("capOptions", optionName, 1, 1)
            If i > 0 Then dms.Delete("capOptions", 1, 1, i)
        End If

    End Sub

#End Region

#Region "Event Handlers"

    Private Sub RptVehicleOptions_EditValueChanged(sender As Object, e As EventArgs) Handles RptVehicleOptions.EditValueChanged

        Try

            Dim chkEdit As CheckEdit = CType(sender, CheckEdit)
            ' A negative handle means no data row has focus, so nothing is changed.
            Dim row As Integer = RptVehicleOptions.FocusedRowhandle
            If row >= 0 Then
                ' The Description is stored, not the Code, so options that share a description
                ' share one entry.
                Me.AddOrRemoveVehicleOptionFromList(chkEdit.Checked, RptVehicleOptions.Item(row, "Description"))
            End If

        Catch ex As Exception

            WriteDiagnostics($"FrmCapBuildVehicleOptionsList.RptVehicleOptions_EditValueChanged - Error: {ex.Message}", Nothing)
            XtraMessageBox.Show($"Error while building a new vehicle!{vbNewLine}{ex.Message}", "Oh no!", MessageBoxButtons.OK)

        End Try

    End Sub

    Private Sub BtnBuild_Click(sender As Object, e As EventArgs) Handles BtnBuild.Click

        ' After OK, the caller is expected to read OptionListAsDmsRecord.
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()

    End Sub

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click

        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()

    End Sub

    Private Async Function PopulateVehicleOptions() As Task

        Try

            Me.RptVehicleOptions.ShowProgressPanel()

            ' CInt throws on a non-numeric _capId, and the Catch below handles that.
            Dim optionsBundle As Navigator.Common.OperationResult = Await _capNvdService.GetNewVehicleOptionsBundle(_vehicleType, CInt(_capId), _modelDate, False)
            If optionsBundle.Success Then
                Me.PopulateVehicleOptionsReport(_capNvdService.BuildCapVehicleOptionsReport(CType(optionsBundle.Data, NVDBundle)))
                ' The same bundle that filled the grid is also passed on to build the options-only
                ' record.
                _capNvdService.BuildVehicleOptionsOnlyRecord(CType(optionsBundle.Data, NVDBundle))
            Else
                XtraMessageBox.Show($"Error while getting vehicle options from CAP!{vbNewLine}{optionsBundle.Message}", "Oh no!", MessageBoxButtons.OK)
            End If

            ' The progress panel is closed on the success path, the failure path and in the Catch.
            Me.RptVehicleOptions.CloseProgressPanel()

        Catch ex As Exception

            WriteDiagnostics($"FrmCapBuildVehicleOptionsList.PopulateVehicleOptions - Error: {ex.Message}", Nothing)
            Me.RptVehicleOptions.CloseProgressPanel()
            XtraMessageBox.Show($"Error while getting vehicle options from CAP!{vbNewLine}{ex.Message}", "Oh no!", MessageBoxButtons.OK)

        End Try

    End Function

    ''' <summary>
    ''' Async Sub so the Load event can await the fetch; errors are handled inside
    ''' PopulateVehicleOptions.
    ''' </summary>
    Private Async Sub FrmCapBuildVehicleOptionsList_Load(sender As Object, e As EventArgs) Handles Me.Load

        Await Me.PopulateVehicleOptions()

    End Sub

#End Region

End Class
