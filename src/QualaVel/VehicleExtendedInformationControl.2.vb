' Loads a vehicle's extended information, copies an existing valuation id into it, and, when the
' CAP_HPI_ID licence is present, lets the user build CAP data through a dialog. The dialog's
' results are written to both the Vehicle and ExtendedInfo records and saved through a server
' program. One clsDmsData object is shared with every nested IDmsControl, so all child controls
' read and write the same records. Load runs in a fixed order: SetUpCapButtons checks the id that
' FillCapIdIfValuationHasBeenDone may have just copied, and the build button uses the service
' InitializeCapService creates.
Imports System.Runtime.CompilerServices
Imports DorleVo
Imports PrilaTec.Cap_Hpi
Imports DmsObjects
Imports Navigator.Core.Common.Logging
Imports Vehicles.V1

Partial Public Class VehicleExtendedInformationControl
    Inherits System.Windows.Forms.UserControl
    Implements IDmsControl

    Private _dms As New clsDmsData
    Private dmsSet As Boolean = False
    Public Property VehicleId As String
    Public Property VehicleType As String

    ''' <summary>
    ''' Children get the shared data object first, then the two working records are created so later
    ''' loads and saves can use them.
    ''' </summary>
    Public Sub New(ByVal dms As clsDmsData, ByVal dmsUser As User)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _logger = New ApplicationLogger(ApplicationLogging.CreateLogger(Of VehicleExtendedInformationControl)())
        _dms = dms
        _dmsUser = dmsUser
        SetDmsDataControl()
        _dms.CreateRecordOnly("ExtendedInfoPars")
        _dms.CreateRecordOnly("ExtendedInfo")

    End Sub

    Private Sub SetDmsDataControl()
        ' GetAllChildren also yields this control itself, so its own DmsDataControl setter runs
        ' too and sets dmsSet to True.
        For Each control As IDmsControl In GetAllChildren(Me).OfType(Of IDmsControl)
            control.DmsDataControl = _dms
        Next
    End Sub
    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return _dms
        End Get
        Set(value As clsDmsData)
            ' A Nothing value is ignored, and the current data object is kept.
            If Not IsNothing(value) Then
                _dms = value

                If dmsSet = False Then

                    dmsSet = True

                End If
            End If
        End Set
    End Property


    Private Sub InitializeCapService()
        If _dms.hasLicence("CAP_HPI_ID") Then

            _capService = New CapVehicleIdentificationService(_dms, _dmsUser)
            ' CreateOrOpen keeps the record if it already exists. This is the lookup table that
            ' GetCapVehicleType searches.
            _dms.createrecord("capVehicleTypes", "DMS.TEXT", "CAP.VEHICLE.TYPES", clsDmsData.ReadAction.CreateOrOpen)
        End If
    End Sub

    Private Sub FillCapIdIfValuationHasBeenDone()
        'first add the id against the extended info record if it is valuated.
        If (Not _dms.data("Vehicle", 222, 1) = String.Empty) And (_dms.data("ExtendedInfo", 30) = String.Empty) Then
            _dms.data("ExtendedInfo", 30) = _dms.data("Vehicle", 222, 1)
            WriteExtendedInformation()
        End If

    End Sub

    Private Sub SetUpCapButtons()
        If _dms.hasLicence("CAP_HPI_ID") Then
            BtnBuildCapCode.Enabled = True

            ' Without an id the build-from-id button is left as it was. Without the licence
            ' neither button is enabled here.
            If Not _dms.data("ExtendedInfo", 30) = String.Empty Then
                BtnBuildCapCodeFromCapId.Enabled = True
            End If
        End If

    End Sub

    Private Sub WriteExtendedInformation()
        ' A save the server refuses (result status "0") is shown with its reason; a call that throws
        ' is logged and shown.
        Try

            _dms.CreateRecordOnly("result")
            ' Parameter string: "S", a value mark, the vehicle id, an attribute mark, then the
            ' whole ExtendedInfo record.
            _dms.record("ExtendedInfoPars").StringVal = "S" & clsDmsData.VM & VehicleId & clsDmsData.AM & _dms.record("ExtendedInfo").StringVal
            _dms.record("result") = _dms.CallProg("WIN.VEHICLE.POPULATE.EXTENDED.INFO", _dms.record("ExtendedInfoPars"))
            If _dms.data("result", 1) = "0" Then clsDmsData.DmsMsgbox("Error: " & _dms.data("result", 2), MsgBoxStyle.Exclamation, "Extended Information")
        Catch ex As Exception
            _logger.LogEntry($"Error writing extended information - {ex.Message}", ApplicationLogLevel.Error)
            clsDmsData.DmsMsgbox("Error writing extended information - " & ex.Message, MsgBoxStyle.Exclamation, "Extended Information")
        End Try
    End Sub

    Private Sub BtnBuildCapData_Click(sender As Object, e As EventArgs) Handles BtnBuildCapCode.Click

        ' Using disposes the dialog. Fields are written and saved only when the user confirms with
        ' OK.
        Using x As New FrmBuildVehicleForCap(_capService)
            x.ShowDialog()
            If x.DialogResult = DialogResult.OK Then
                _dms.data("Vehicle", 222, 1) = x.CapId
                _dms.data("Vehicle", 222, 7) = x.CapCode
                _dms.data("ExtendedInfo", 30) = x.CapId
                _dms.data("ExtendedInfo", 31) = x.CapCode
                _dms.data("ExtendedInfo", 35) = x.VehicleManufacturer
                _dms.data("ExtendedInfo", 96) = x.VehicleManufacturerCode
                _dms.data("ExtendedInfo", 36) = x.VehicleModel
                _dms.data("ExtendedInfo", 97) = x.VehicleModelCode
                _dms.data("ExtendedInfo", 38) = x.VehicleDerivative
                _dms.data("ExtendedInfo", 56) = x.VehicleTypeDescription
                WriteExtendedInformation()
            End If

        End Using
    End Sub

    Private Function GetCapVehicleType(ByVal vehicleType As String) As String
        Dim dx As Integer = 1
        ' locate returns 0 when the type is not found. For example, an unknown type gives 0, then
        ' 1, so the first entry of field 1 is returned.
        dx = _dms.locate("capVehicleTypes", vehicleType, 3)

        If dx = 0 Then dx = 1

        Return _dms.data("capVehicleTypes", 1, dx)
    End Function

    ''' <summary>
    ''' Walks the control tree depth-first with an explicit stack, yielding the root first and then
    ''' every descendant lazily. Siblings come out in reverse order.
    ''' </summary>
    Public Shared Iterator Function GetAllChildren(ByVal root As Control) As IEnumerable(Of Control)
        Dim stack As New Stack(Of Control)
        stack.Push(root)
        While stack.Any()
            Dim current As Control = stack.Pop()
            For Each child As Control In current.Controls
                stack.Push(child)
            Next
            Yield current
        End While
    End Function

    Protected Overrides Async Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)
        ' Skipped in the designer, so no data calls run at design time.
        If Not DesignMode Then
            Me.ShowProgressPanel()
            Await GetExtendedInformationAsync()
            FillCapIdIfValuationHasBeenDone()
            InitializeCapService()
            SetUpCapButtons()
            Me.CloseProgressPanel()
        End If
    End Sub

End Class
