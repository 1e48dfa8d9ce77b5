''' <summary>
''' Lists unregistered accessories for one vehicle or, as a branch report, for the branch, then
''' opens a registration dialog for a selected row. The constructor used fixes the mode: the
''' stock-number overload leaves FullReport False, the Boolean overload leaves VehicleStockNo unset.
''' </summary>
Public Class frmViewVehicleUnregisteredAccessories
    Inherits TalvoTia.frmDmsBase

    Dim VehicleStockNo As String
    Dim FullReport As Boolean

    Public Sub New(ByVal stockNo As String)
        InitializeComponent()
        VehicleStockNo = stockNo
    End Sub

    Public Sub New(ByVal callFullReport As Boolean)
        InitializeComponent()
        FullReport = callFullReport
    End Sub

    Private Sub frmViewVehicleUnregisteredAccessories_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The "tmp" record carries the single key the server call needs: the branch number for the
        ' report, or the stock number otherwise.
        If FullReport Then
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            AccessoriesReport.PopulateCallAsync("WIN.GET.UNREGISTERED.ACCESSORIES.REPORT", dms.record("tmp"), False)
        Else
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = VehicleStockNo
            AccessoriesReport.PopulateCallAsync("WIN.VEHICLE.GET.UNREGISTERED.ACCESSORIES", dms.record("tmp"), False)
        End If
    End Sub

    Private Sub AccessoriesReport_RowClicked(ByVal rowno As Integer) Handles AccessoriesReport.RowClicked
    End Sub

    Private Sub AccessoriesReport_RowSelected(ByVal rowNo As Integer) Handles AccessoriesReport.RowSelected
        dms.CreateRecordOnly("AccessoryRow")
        dms.data("AccessoryRow", 1, 0, 0) = VehicleStockNo

        ' The accessory key sits in column 6 of the branch report but in column 0 of the
        ' per-vehicle list.
        If FullReport Then
            dms.data("AccessoryRow", 2, 0, 0) = AccessoriesReport(rowNo, 6)
        Else
            dms.data("AccessoryRow", 2, 0, 0) = AccessoriesReport(rowNo, 0)
        End If

        dms.record("AccessoryRow") = dms.CallProg("WIN.GET.ACCESSORIES.REGISTER.FORM.DETAILS", dms.record("AccessoryRow"))

        ' CallProg's reply replaces the record, so field 1 now holds the value that chooses the
        ' dialog instead of the stock number written above.
        Select Case dms.data("AccessoryRow", 1, 0, 0)

            Case "SUPPLIER 1"
                Using form As New frmRTCAccessoryRegistration
                    form.ShowDialog()
                End Using
            Case "SUPPLIER 2"
                Using form As New frmFordAccessoryRegistration
                    form.ShowDialog()
                End Using
            Case "SUPPLIER 3"
                DorleVo.clsDmsData.DmsMsgbox("Make a third form!", MsgBoxStyle.Exclamation, Nothing)
            Case Else
                DorleVo.clsDmsData.DmsMsgbox("No Accessories Found", MsgBoxStyle.Exclamation, Nothing)
        End Select

    End Sub

End Class
