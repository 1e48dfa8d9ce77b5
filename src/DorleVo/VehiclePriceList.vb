''' <summary>
''' A model picker form: the constructor creates an empty "Vehicle" work record. Button1 reads the
''' vehicle type from it and fills rptModelList from the WIN.MODEL.LIST call. Picking a row loads
''' the matching "Model" record and closes the form with OK. The caller can then read ModelCode and
''' modelDescription from that loaded record. The CAP build button is enabled only when that licence
''' is held.
''' </summary>
Public Class VehiclePriceList
    Inherits frmDmsBase

    Public Sub New()
        MyBase.New()
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The Vehicle record is created without reading, keyed "JUNK", and serves as the form's
        ' scratch record for Button1 and the clear-make button.
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateRecordOnly)
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private _caravan As Boolean = False
    Private _vehicleType As String
    Public Property Boat As Boolean = False
    Public Property Caravan() As Boolean
        Get
            Return _caravan
        End Get
        Set(ByVal Value As Boolean)
            _caravan = Value
            VehicleType = Value
        End Set
    End Property

    Public Property VehicleType() As String
        Get
            Return _vehicleType
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Private _modelCode As String
    Public ReadOnly Property ModelCode() As String
        Get
            Return _modelCode
        End Get
    End Property

    Public ReadOnly Property modelDescription() As String
        Get
            Dim s As String = ""
            ' Fields 1 to 8 of the loaded Model record are joined with a space after each, so the
            ' result always ends in a space and empty fields leave double spaces.
            For a As Integer = 1 To 8
                s = s & dms.get_data("Model", a, 0, 0) & " "
            Next
            Return s
        End Get
    End Property

    Private Sub InitializeLicencedProducts()
        ' This only ever enables the button; without the licence it keeps its designer state.
        If dms.hasLicence("CAP_HPI_NVD") Then
            BtnBuildVehicleWithCapService.Enabled = True
        End If
    End Sub

    Private Sub rptModelList_RowSelected(ByVal RowNo As Integer) Handles rptModelList.RowSelected
        Try
            ' Column 0 of the selected row is the model code; if loading fails, the error is
            ' logged and the form stays open.
            _modelCode = rptModelList.Item(RowNo, 0)
            dms.createrecord("Model", "VEHICLE.MODELS", _modelCode, clsDmsData.ReadAction.ReadRecord)
            Me.DialogResult = DialogResult.OK
            Me.Close()

        Catch ex As Exception
            frmDmsBase.LogError("VehiclePriceList_rptModelList_RowSelected - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub BtnClearMake_Click(sender As Object, e As EventArgs) Handles btnClearMake.Click
        ' Field 10 of the Vehicle record is written as "0" and then as "", so it ends empty.
        dms.set_data("Vehicle", 1, 10, 0, "0")
        dms.set_data("Vehicle", 1, 10, 0, "")
    End Sub


    Private Sub VehiclePriceList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        InitializeLicencedProducts()
    End Sub

    Private Sub BtnBuildVehicleWithCapService_Click(sender As Object, e As EventArgs) Handles BtnBuildVehicleWithCapService.Click
    End Sub

    Private Async Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Field 9 is kept as _vehicleType, which the VehicleType property returns.
        _vehicleType = dms.get_data("Vehicle", 1, 9, 0)
        ' The whole Vehicle record is sent to the list call, and the await keeps the form
        ' responsive while the list fills.
        Await rptModelList.PopulateCallAsync("WIN.MODEL.LIST", dms.get_record("Vehicle"), False)
    End Sub

End Class
